Namespace test6
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは、Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.RollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TallyTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ResetTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RollCount = New System.Windows.Forms.Label()
        Me.StRollCount = New System.Windows.Forms.Label()
        Me.stdeme = New System.Windows.Forms.Label()
        Me.jideme = New System.Windows.Forms.Label()
        Me.JiRollCount = New System.Windows.Forms.Label()
        Me.BetCombo = New System.Windows.Forms.ComboBox()
        Me.RangeCombo = New System.Windows.Forms.ComboBox()
        Me.StRollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.StTallyTimer = New System.Windows.Forms.Timer(Me.components)
        Me.StResetTimer = New System.Windows.Forms.Timer(Me.components)
        Me.JiRollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.JiTallyTimer = New System.Windows.Forms.Timer(Me.components)
        Me.JiResetTimer = New System.Windows.Forms.Timer(Me.components)
        Me.atari2 = New System.Windows.Forms.Label()
        Me.atari3 = New System.Windows.Forms.Label()
        Me.data1 = New System.Windows.Forms.Label()
        Me.data2 = New System.Windows.Forms.Label()
        Me.data3 = New System.Windows.Forms.Label()
        Me.MainHitCount = New System.Windows.Forms.Label()
        Me.StHitCount = New System.Windows.Forms.Label()
        Me.JiHitCount = New System.Windows.Forms.Label()
        Me.MaxHitCount = New System.Windows.Forms.Label()
        Me.SixHitCount = New System.Windows.Forms.Label()
        Me.FourHitCount = New System.Windows.Forms.Label()
        Me.Item1 = New System.Windows.Forms.Label()
        Me.Item2 = New System.Windows.Forms.Label()
        Me.Item3 = New System.Windows.Forms.Label()
        Me.Item4 = New System.Windows.Forms.Label()
        Me.Item5 = New System.Windows.Forms.Label()
        Me.Item6 = New System.Windows.Forms.Label()
        Me.Item7 = New System.Windows.Forms.Label()
        Me.Item8 = New System.Windows.Forms.Label()
        Me.Item9 = New System.Windows.Forms.Label()
        Me.KeyLabel1 = New System.Windows.Forms.Label()
        Me.BoxLabel1 = New System.Windows.Forms.Label()
        Me.BoxLabel2 = New System.Windows.Forms.Label()
        Me.BoxLabel3 = New System.Windows.Forms.Label()
        Me.BoxLabel4 = New System.Windows.Forms.Label()
        Me.RowLabel1 = New System.Windows.Forms.Label()
        Me.RowLabel2 = New System.Windows.Forms.Label()
        Me.KeyLabel2 = New System.Windows.Forms.Label()
        Me.RowLabel3 = New System.Windows.Forms.Label()
        Me.KeyLabel3 = New System.Windows.Forms.Label()
        Me.RowLabel4 = New System.Windows.Forms.Label()
        Me.KeyLabel4 = New System.Windows.Forms.Label()
        Me.BoxLabel8 = New System.Windows.Forms.Label()
        Me.BoxLabel7 = New System.Windows.Forms.Label()
        Me.BoxLabel6 = New System.Windows.Forms.Label()
        Me.BoxLabel5 = New System.Windows.Forms.Label()
        Me.HitLogCount = New System.Windows.Forms.Label()
        Me.BoxLabel16 = New System.Windows.Forms.Label()
        Me.BoxLabel15 = New System.Windows.Forms.Label()
        Me.BoxLabel14 = New System.Windows.Forms.Label()
        Me.BoxLabel13 = New System.Windows.Forms.Label()
        Me.BoxLabel12 = New System.Windows.Forms.Label()
        Me.BoxLabel11 = New System.Windows.Forms.Label()
        Me.BoxLabel10 = New System.Windows.Forms.Label()
        Me.BoxLabel9 = New System.Windows.Forms.Label()
        Me.KeyLabel8 = New System.Windows.Forms.Label()
        Me.KeyLabel7 = New System.Windows.Forms.Label()
        Me.KeyLabel6 = New System.Windows.Forms.Label()
        Me.KeyLabel5 = New System.Windows.Forms.Label()
        Me.KeyLabel16 = New System.Windows.Forms.Label()
        Me.KeyLabel15 = New System.Windows.Forms.Label()
        Me.KeyLabel14 = New System.Windows.Forms.Label()
        Me.KeyLabel13 = New System.Windows.Forms.Label()
        Me.KeyLabel12 = New System.Windows.Forms.Label()
        Me.KeyLabel11 = New System.Windows.Forms.Label()
        Me.KeyLabel10 = New System.Windows.Forms.Label()
        Me.KeyLabel9 = New System.Windows.Forms.Label()
        Me.BoxLabel20 = New System.Windows.Forms.Label()
        Me.BoxLabel19 = New System.Windows.Forms.Label()
        Me.BoxLabel18 = New System.Windows.Forms.Label()
        Me.BoxLabel17 = New System.Windows.Forms.Label()
        Me.KeyLabel20 = New System.Windows.Forms.Label()
        Me.KeyLabel19 = New System.Windows.Forms.Label()
        Me.KeyLabel18 = New System.Windows.Forms.Label()
        Me.KeyLabel17 = New System.Windows.Forms.Label()
        Me.ResultLabel8 = New System.Windows.Forms.Label()
        Me.ResultLabel7 = New System.Windows.Forms.Label()
        Me.ResultLabel6 = New System.Windows.Forms.Label()
        Me.ResultLabel5 = New System.Windows.Forms.Label()
        Me.ResultLabel16 = New System.Windows.Forms.Label()
        Me.ResultLabel15 = New System.Windows.Forms.Label()
        Me.ResultLabel14 = New System.Windows.Forms.Label()
        Me.ResultLabel13 = New System.Windows.Forms.Label()
        Me.ResultLabel12 = New System.Windows.Forms.Label()
        Me.ResultLabel11 = New System.Windows.Forms.Label()
        Me.ResultLabel10 = New System.Windows.Forms.Label()
        Me.ResultLabel9 = New System.Windows.Forms.Label()
        Me.ResultLabel20 = New System.Windows.Forms.Label()
        Me.ResultLabel19 = New System.Windows.Forms.Label()
        Me.ResultLabel18 = New System.Windows.Forms.Label()
        Me.ResultLabel17 = New System.Windows.Forms.Label()
        Me.ResultLabel40 = New System.Windows.Forms.Label()
        Me.ResultLabel39 = New System.Windows.Forms.Label()
        Me.ResultLabel38 = New System.Windows.Forms.Label()
        Me.ResultLabel37 = New System.Windows.Forms.Label()
        Me.ResultLabel36 = New System.Windows.Forms.Label()
        Me.ResultLabel35 = New System.Windows.Forms.Label()
        Me.ResultLabel34 = New System.Windows.Forms.Label()
        Me.ResultLabel33 = New System.Windows.Forms.Label()
        Me.ResultLabel32 = New System.Windows.Forms.Label()
        Me.ResultLabel31 = New System.Windows.Forms.Label()
        Me.ResultLabel30 = New System.Windows.Forms.Label()
        Me.ResultLabel29 = New System.Windows.Forms.Label()
        Me.ResultLabel28 = New System.Windows.Forms.Label()
        Me.ResultLabel27 = New System.Windows.Forms.Label()
        Me.ResultLabel26 = New System.Windows.Forms.Label()
        Me.ResultLabel25 = New System.Windows.Forms.Label()
        Me.KeyLabel40 = New System.Windows.Forms.Label()
        Me.KeyLabel39 = New System.Windows.Forms.Label()
        Me.KeyLabel38 = New System.Windows.Forms.Label()
        Me.KeyLabel37 = New System.Windows.Forms.Label()
        Me.ValueLabel40 = New System.Windows.Forms.Label()
        Me.ValueLabel39 = New System.Windows.Forms.Label()
        Me.ValueLabel38 = New System.Windows.Forms.Label()
        Me.ValueLabel37 = New System.Windows.Forms.Label()
        Me.KeyLabel36 = New System.Windows.Forms.Label()
        Me.KeyLabel35 = New System.Windows.Forms.Label()
        Me.KeyLabel34 = New System.Windows.Forms.Label()
        Me.KeyLabel33 = New System.Windows.Forms.Label()
        Me.KeyLabel32 = New System.Windows.Forms.Label()
        Me.KeyLabel31 = New System.Windows.Forms.Label()
        Me.KeyLabel30 = New System.Windows.Forms.Label()
        Me.KeyLabel29 = New System.Windows.Forms.Label()
        Me.KeyLabel28 = New System.Windows.Forms.Label()
        Me.KeyLabel27 = New System.Windows.Forms.Label()
        Me.KeyLabel26 = New System.Windows.Forms.Label()
        Me.KeyLabel25 = New System.Windows.Forms.Label()
        Me.ValueLabel36 = New System.Windows.Forms.Label()
        Me.ValueLabel35 = New System.Windows.Forms.Label()
        Me.ValueLabel34 = New System.Windows.Forms.Label()
        Me.ValueLabel33 = New System.Windows.Forms.Label()
        Me.ValueLabel32 = New System.Windows.Forms.Label()
        Me.ValueLabel31 = New System.Windows.Forms.Label()
        Me.ValueLabel30 = New System.Windows.Forms.Label()
        Me.ValueLabel29 = New System.Windows.Forms.Label()
        Me.ValueLabel28 = New System.Windows.Forms.Label()
        Me.ValueLabel27 = New System.Windows.Forms.Label()
        Me.ValueLabel26 = New System.Windows.Forms.Label()
        Me.ValueLabel25 = New System.Windows.Forms.Label()
        Me.ResultLabel24 = New System.Windows.Forms.Label()
        Me.KeyLabel24 = New System.Windows.Forms.Label()
        Me.ResultLabel23 = New System.Windows.Forms.Label()
        Me.KeyLabel23 = New System.Windows.Forms.Label()
        Me.ResultLabel22 = New System.Windows.Forms.Label()
        Me.KeyLabel22 = New System.Windows.Forms.Label()
        Me.ResultLabel21 = New System.Windows.Forms.Label()
        Me.ValueLabel24 = New System.Windows.Forms.Label()
        Me.ValueLabel23 = New System.Windows.Forms.Label()
        Me.ValueLabel22 = New System.Windows.Forms.Label()
        Me.ValueLabel21 = New System.Windows.Forms.Label()
        Me.KeyLabel21 = New System.Windows.Forms.Label()
        Me.ResultLabel60 = New System.Windows.Forms.Label()
        Me.ResultLabel59 = New System.Windows.Forms.Label()
        Me.ResultLabel58 = New System.Windows.Forms.Label()
        Me.ResultLabel57 = New System.Windows.Forms.Label()
        Me.ResultLabel56 = New System.Windows.Forms.Label()
        Me.ResultLabel55 = New System.Windows.Forms.Label()
        Me.ResultLabel54 = New System.Windows.Forms.Label()
        Me.ResultLabel53 = New System.Windows.Forms.Label()
        Me.CellR52 = New System.Windows.Forms.Label()
        Me.CellR51 = New System.Windows.Forms.Label()
        Me.CellR50 = New System.Windows.Forms.Label()
        Me.CellR49 = New System.Windows.Forms.Label()
        Me.CellR48 = New System.Windows.Forms.Label()
        Me.CellR47 = New System.Windows.Forms.Label()
        Me.CellR46 = New System.Windows.Forms.Label()
        Me.CellR45 = New System.Windows.Forms.Label()
        Me.CellK60 = New System.Windows.Forms.Label()
        Me.CellK59 = New System.Windows.Forms.Label()
        Me.CellK58 = New System.Windows.Forms.Label()
        Me.CellK57 = New System.Windows.Forms.Label()
        Me.CellB60 = New System.Windows.Forms.Label()
        Me.CellB59 = New System.Windows.Forms.Label()
        Me.CellB58 = New System.Windows.Forms.Label()
        Me.CellB57 = New System.Windows.Forms.Label()
        Me.CellK56 = New System.Windows.Forms.Label()
        Me.CellK55 = New System.Windows.Forms.Label()
        Me.CellK54 = New System.Windows.Forms.Label()
        Me.CellK53 = New System.Windows.Forms.Label()
        Me.CellK52 = New System.Windows.Forms.Label()
        Me.CellK51 = New System.Windows.Forms.Label()
        Me.CellK50 = New System.Windows.Forms.Label()
        Me.CellK49 = New System.Windows.Forms.Label()
        Me.CellK48 = New System.Windows.Forms.Label()
        Me.CellK47 = New System.Windows.Forms.Label()
        Me.CellK46 = New System.Windows.Forms.Label()
        Me.CellK45 = New System.Windows.Forms.Label()
        Me.CellB56 = New System.Windows.Forms.Label()
        Me.CellB55 = New System.Windows.Forms.Label()
        Me.CellB54 = New System.Windows.Forms.Label()
        Me.CellB53 = New System.Windows.Forms.Label()
        Me.CellB52 = New System.Windows.Forms.Label()
        Me.CellB51 = New System.Windows.Forms.Label()
        Me.CellB50 = New System.Windows.Forms.Label()
        Me.CellB49 = New System.Windows.Forms.Label()
        Me.CellB48 = New System.Windows.Forms.Label()
        Me.CellB47 = New System.Windows.Forms.Label()
        Me.CellB46 = New System.Windows.Forms.Label()
        Me.CellB45 = New System.Windows.Forms.Label()
        Me.CellR44 = New System.Windows.Forms.Label()
        Me.CellK44 = New System.Windows.Forms.Label()
        Me.CellR43 = New System.Windows.Forms.Label()
        Me.CellK43 = New System.Windows.Forms.Label()
        Me.CellR42 = New System.Windows.Forms.Label()
        Me.CellK42 = New System.Windows.Forms.Label()
        Me.CellR41 = New System.Windows.Forms.Label()
        Me.CellB44 = New System.Windows.Forms.Label()
        Me.CellB43 = New System.Windows.Forms.Label()
        Me.CellB42 = New System.Windows.Forms.Label()
        Me.CellB41 = New System.Windows.Forms.Label()
        Me.CellK41 = New System.Windows.Forms.Label()
        Me.StOddsLabel = New System.Windows.Forms.Label()
        Me.OddsLabel = New System.Windows.Forms.Label()
        Me.JiOddsLabel = New System.Windows.Forms.Label()
        Me.waku1 = New System.Windows.Forms.Label()
        Me.Item14 = New System.Windows.Forms.Label()
        Me.Item15 = New System.Windows.Forms.Label()
        Me.Item13 = New System.Windows.Forms.Label()
        Me.Item19 = New System.Windows.Forms.Label()
        Me.Item20 = New System.Windows.Forms.Label()
        Me.Item17 = New System.Windows.Forms.Label()
        Me.Item18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Item10 = New System.Windows.Forms.Label()
        Me.Item11 = New System.Windows.Forms.Label()
        Me.Item12 = New System.Windows.Forms.Label()
        Me.Item16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.waku2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Item21 = New System.Windows.Forms.Label()
        Me.Item22 = New System.Windows.Forms.Label()
        Me.Item23 = New System.Windows.Forms.Label()
        Me.Item24 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Item25 = New System.Windows.Forms.Label()
        Me.data4 = New System.Windows.Forms.Label()
        Me.data5 = New System.Windows.Forms.Label()
        Me.data6 = New System.Windows.Forms.Label()
        Me.data7 = New System.Windows.Forms.Label()
        Me.data8 = New System.Windows.Forms.Label()
        Me.data9 = New System.Windows.Forms.Label()
        Me.data10 = New System.Windows.Forms.Label()
        Me.Item26 = New System.Windows.Forms.Label()
        Me.Item27 = New System.Windows.Forms.Label()
        Me.Item28 = New System.Windows.Forms.Label()
        Me.Item29 = New System.Windows.Forms.Label()
        Me.Item30 = New System.Windows.Forms.Label()
        Me.Item31 = New System.Windows.Forms.Label()
        Me.Item32 = New System.Windows.Forms.Label()
        Me.waku3 = New System.Windows.Forms.Label()
        Me.Item33 = New System.Windows.Forms.Label()
        Me.StartLabel = New System.Windows.Forms.Label()
        Me.ReadMeLabel = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'ResultLabel
        '
        Me.ResultLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel.ForeColor = System.Drawing.Color.Blue
        Me.ResultLabel.Location = New System.Drawing.Point(408, 126)
        Me.ResultLabel.Name = "deme"
        Me.ResultLabel.Size = New System.Drawing.Size(67, 29)
        Me.ResultLabel.TabIndex = 0
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RollTimer
        '
        Me.RollTimer.Interval = 30
        '
        'TallyTimer
        '
        Me.TallyTimer.Interval = 500
        '
        'ResetTimer
        '
        Me.ResetTimer.Interval = 500
        '
        'RollCount
        '
        Me.RollCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RollCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.RollCount.Location = New System.Drawing.Point(318, 126)
        Me.RollCount.Name = "kaisuu"
        Me.RollCount.Size = New System.Drawing.Size(68, 30)
        Me.RollCount.TabIndex = 2
        Me.RollCount.Text = "0"
        Me.RollCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StRollCount
        '
        Me.StRollCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StRollCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.StRollCount.Location = New System.Drawing.Point(318, 285)
        Me.StRollCount.Name = "stkaisuu"
        Me.StRollCount.Size = New System.Drawing.Size(68, 27)
        Me.StRollCount.TabIndex = 4
        Me.StRollCount.Text = "0"
        Me.StRollCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stdeme
        '
        Me.stdeme.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stdeme.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point)
        Me.stdeme.ForeColor = System.Drawing.Color.Blue
        Me.stdeme.Location = New System.Drawing.Point(408, 285)
        Me.stdeme.Name = "stdeme"
        Me.stdeme.Size = New System.Drawing.Size(67, 29)
        Me.stdeme.TabIndex = 5
        Me.stdeme.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'jideme
        '
        Me.jideme.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.jideme.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point)
        Me.jideme.ForeColor = System.Drawing.Color.Blue
        Me.jideme.Location = New System.Drawing.Point(408, 337)
        Me.jideme.Name = "jideme"
        Me.jideme.Size = New System.Drawing.Size(67, 29)
        Me.jideme.TabIndex = 8
        Me.jideme.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JiRollCount
        '
        Me.JiRollCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JiRollCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.JiRollCount.Location = New System.Drawing.Point(318, 337)
        Me.JiRollCount.Name = "jikaisuu"
        Me.JiRollCount.Size = New System.Drawing.Size(68, 27)
        Me.JiRollCount.TabIndex = 7
        Me.JiRollCount.Text = "0"
        Me.JiRollCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BetCombo
        '
        Me.BetCombo.BackColor = System.Drawing.Color.Cyan
        Me.BetCombo.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.BetCombo.FormattingEnabled = True
        Me.BetCombo.Location = New System.Drawing.Point(375, 46)
        Me.BetCombo.Name = "set2"
        Me.BetCombo.Size = New System.Drawing.Size(46, 25)
        Me.BetCombo.TabIndex = 12
        Me.BetCombo.Text = "13"
        '
        'RangeCombo
        '
        Me.RangeCombo.BackColor = System.Drawing.Color.Cyan
        Me.RangeCombo.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.RangeCombo.FormattingEnabled = True
        Me.RangeCombo.Location = New System.Drawing.Point(124, 47)
        Me.RangeCombo.Name = "set3"
        Me.RangeCombo.Size = New System.Drawing.Size(44, 25)
        Me.RangeCombo.TabIndex = 13
        Me.RangeCombo.Text = "99"
        Me.RangeCombo.Visible = False
        '
        'StRollTimer
        '
        Me.StRollTimer.Interval = 30
        '
        'StTallyTimer
        '
        Me.StTallyTimer.Interval = 500
        '
        'StResetTimer
        '
        Me.StResetTimer.Interval = 500
        '
        'JiRollTimer
        '
        Me.JiRollTimer.Interval = 30
        '
        'JiTallyTimer
        '
        Me.JiTallyTimer.Interval = 500
        '
        'JiResetTimer
        '
        Me.JiResetTimer.Interval = 500
        '
        'atari2
        '
        Me.atari2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.atari2.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.atari2.Location = New System.Drawing.Point(338, 208)
        Me.atari2.Name = "atari2"
        Me.atari2.Size = New System.Drawing.Size(55, 22)
        Me.atari2.TabIndex = 14
        Me.atari2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'atari3
        '
        Me.atari3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.atari3.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.atari3.Location = New System.Drawing.Point(486, 206)
        Me.atari3.Name = "atari3"
        Me.atari3.Size = New System.Drawing.Size(52, 22)
        Me.atari3.TabIndex = 15
        Me.atari3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data1
        '
        Me.data1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.data1.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data1.Location = New System.Drawing.Point(122, 97)
        Me.data1.Name = "data1"
        Me.data1.Size = New System.Drawing.Size(72, 22)
        Me.data1.TabIndex = 16
        Me.data1.Text = "0"
        Me.data1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data2
        '
        Me.data2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.data2.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data2.Location = New System.Drawing.Point(122, 135)
        Me.data2.Name = "data2"
        Me.data2.Size = New System.Drawing.Size(72, 22)
        Me.data2.TabIndex = 17
        Me.data2.Text = "0"
        Me.data2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data3
        '
        Me.data3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.data3.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data3.Location = New System.Drawing.Point(122, 174)
        Me.data3.Name = "data3"
        Me.data3.Size = New System.Drawing.Size(72, 22)
        Me.data3.TabIndex = 18
        Me.data3.Text = "0"
        Me.data3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainHitCount
        '
        Me.MainHitCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainHitCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.MainHitCount.Location = New System.Drawing.Point(122, 223)
        Me.MainHitCount.Name = "uti1"
        Me.MainHitCount.Size = New System.Drawing.Size(72, 22)
        Me.MainHitCount.TabIndex = 19
        Me.MainHitCount.Text = "0"
        Me.MainHitCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StHitCount
        '
        Me.StHitCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StHitCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.StHitCount.Location = New System.Drawing.Point(122, 256)
        Me.StHitCount.Name = "uti2"
        Me.StHitCount.Size = New System.Drawing.Size(72, 22)
        Me.StHitCount.TabIndex = 20
        Me.StHitCount.Text = "0"
        Me.StHitCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JiHitCount
        '
        Me.JiHitCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JiHitCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.JiHitCount.Location = New System.Drawing.Point(122, 291)
        Me.JiHitCount.Name = "uti3"
        Me.JiHitCount.Size = New System.Drawing.Size(72, 22)
        Me.JiHitCount.TabIndex = 21
        Me.JiHitCount.Text = "0"
        Me.JiHitCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaxHitCount
        '
        Me.MaxHitCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaxHitCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.MaxHitCount.Location = New System.Drawing.Point(122, 334)
        Me.MaxHitCount.Name = "uti4"
        Me.MaxHitCount.Size = New System.Drawing.Size(72, 22)
        Me.MaxHitCount.TabIndex = 22
        Me.MaxHitCount.Text = "0"
        Me.MaxHitCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SixHitCount
        '
        Me.SixHitCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SixHitCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.SixHitCount.Location = New System.Drawing.Point(122, 369)
        Me.SixHitCount.Name = "uti5"
        Me.SixHitCount.Size = New System.Drawing.Size(72, 22)
        Me.SixHitCount.TabIndex = 23
        Me.SixHitCount.Text = "0"
        Me.SixHitCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FourHitCount
        '
        Me.FourHitCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FourHitCount.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.FourHitCount.Location = New System.Drawing.Point(122, 406)
        Me.FourHitCount.Name = "uti6"
        Me.FourHitCount.Size = New System.Drawing.Size(72, 22)
        Me.FourHitCount.TabIndex = 24
        Me.FourHitCount.Text = "0"
        Me.FourHitCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item1
        '
        Me.Item1.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item1.Location = New System.Drawing.Point(44, 97)
        Me.Item1.Name = "n1"
        Me.Item1.Size = New System.Drawing.Size(72, 22)
        Me.Item1.TabIndex = 25
        Me.Item1.Text = "出玉収支"
        Me.Item1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item2
        '
        Me.Item2.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item2.Location = New System.Drawing.Point(44, 135)
        Me.Item2.Name = "n2"
        Me.Item2.Size = New System.Drawing.Size(72, 22)
        Me.Item2.TabIndex = 26
        Me.Item2.Text = "総回転数"
        Me.Item2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item3
        '
        Me.Item3.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item3.Location = New System.Drawing.Point(44, 174)
        Me.Item3.Name = "n3"
        Me.Item3.Size = New System.Drawing.Size(72, 22)
        Me.Item3.TabIndex = 27
        Me.Item3.Text = "総当り回数"
        Me.Item3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item4
        '
        Me.Item4.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item4.Location = New System.Drawing.Point(44, 223)
        Me.Item4.Name = "n4"
        Me.Item4.Size = New System.Drawing.Size(72, 22)
        Me.Item4.TabIndex = 28
        Me.Item4.Text = "通常"
        Me.Item4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item5
        '
        Me.Item5.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item5.Location = New System.Drawing.Point(44, 256)
        Me.Item5.Name = "n5"
        Me.Item5.Size = New System.Drawing.Size(72, 22)
        Me.Item5.TabIndex = 29
        Me.Item5.Text = "ST"
        Me.Item5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item6
        '
        Me.Item6.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item6.Location = New System.Drawing.Point(44, 291)
        Me.Item6.Name = "n6"
        Me.Item6.Size = New System.Drawing.Size(72, 22)
        Me.Item6.TabIndex = 30
        Me.Item6.Text = "時短"
        Me.Item6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item7
        '
        Me.Item7.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item7.Location = New System.Drawing.Point(44, 334)
        Me.Item7.Name = "n7"
        Me.Item7.Size = New System.Drawing.Size(72, 22)
        Me.Item7.TabIndex = 31
        Me.Item7.Text = "MAX"
        Me.Item7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item8
        '
        Me.Item8.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item8.Location = New System.Drawing.Point(44, 369)
        Me.Item8.Name = "n8"
        Me.Item8.Size = New System.Drawing.Size(72, 22)
        Me.Item8.TabIndex = 32
        Me.Item8.Text = "6R"
        Me.Item8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item9
        '
        Me.Item9.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item9.Location = New System.Drawing.Point(44, 406)
        Me.Item9.Name = "n9"
        Me.Item9.Size = New System.Drawing.Size(72, 22)
        Me.Item9.TabIndex = 33
        Me.Item9.Text = "4R"
        Me.Item9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel1
        '
        Me.KeyLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel1.Location = New System.Drawing.Point(654, 83)
        Me.KeyLabel1.Name = "k1"
        Me.KeyLabel1.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel1.TabIndex = 34
        Me.KeyLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel1
        '
        Me.BoxLabel1.Location = New System.Drawing.Point(627, 83)
        Me.BoxLabel1.Name = "b1"
        Me.BoxLabel1.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel1.TabIndex = 35
        Me.BoxLabel1.Text = "1"
        Me.BoxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel2
        '
        Me.BoxLabel2.Location = New System.Drawing.Point(627, 104)
        Me.BoxLabel2.Name = "b2"
        Me.BoxLabel2.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel2.TabIndex = 36
        Me.BoxLabel2.Text = "2"
        Me.BoxLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel3
        '
        Me.BoxLabel3.Location = New System.Drawing.Point(627, 125)
        Me.BoxLabel3.Name = "b3"
        Me.BoxLabel3.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel3.TabIndex = 37
        Me.BoxLabel3.Text = "3"
        Me.BoxLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel4
        '
        Me.BoxLabel4.Location = New System.Drawing.Point(627, 146)
        Me.BoxLabel4.Name = "b4"
        Me.BoxLabel4.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel4.TabIndex = 38
        Me.BoxLabel4.Text = "4"
        Me.BoxLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowLabel1
        '
        Me.RowLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RowLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.RowLabel1.Location = New System.Drawing.Point(694, 83)
        Me.RowLabel1.Name = "r1"
        Me.RowLabel1.Size = New System.Drawing.Size(34, 17)
        Me.RowLabel1.TabIndex = 39
        Me.RowLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowLabel2
        '
        Me.RowLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RowLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.RowLabel2.Location = New System.Drawing.Point(694, 104)
        Me.RowLabel2.Name = "r2"
        Me.RowLabel2.Size = New System.Drawing.Size(34, 17)
        Me.RowLabel2.TabIndex = 41
        Me.RowLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel2
        '
        Me.KeyLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel2.Location = New System.Drawing.Point(654, 104)
        Me.KeyLabel2.Name = "k2"
        Me.KeyLabel2.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel2.TabIndex = 40
        Me.KeyLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowLabel3
        '
        Me.RowLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RowLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.RowLabel3.Location = New System.Drawing.Point(694, 125)
        Me.RowLabel3.Name = "r3"
        Me.RowLabel3.Size = New System.Drawing.Size(34, 17)
        Me.RowLabel3.TabIndex = 43
        Me.RowLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel3
        '
        Me.KeyLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel3.Location = New System.Drawing.Point(654, 125)
        Me.KeyLabel3.Name = "k3"
        Me.KeyLabel3.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel3.TabIndex = 42
        Me.KeyLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowLabel4
        '
        Me.RowLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RowLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.RowLabel4.Location = New System.Drawing.Point(694, 146)
        Me.RowLabel4.Name = "r4"
        Me.RowLabel4.Size = New System.Drawing.Size(34, 17)
        Me.RowLabel4.TabIndex = 45
        Me.RowLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel4
        '
        Me.KeyLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel4.Location = New System.Drawing.Point(654, 146)
        Me.KeyLabel4.Name = "k4"
        Me.KeyLabel4.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel4.TabIndex = 44
        Me.KeyLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel8
        '
        Me.BoxLabel8.Location = New System.Drawing.Point(627, 230)
        Me.BoxLabel8.Name = "b8"
        Me.BoxLabel8.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel8.TabIndex = 49
        Me.BoxLabel8.Text = "8"
        Me.BoxLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel7
        '
        Me.BoxLabel7.Location = New System.Drawing.Point(627, 209)
        Me.BoxLabel7.Name = "b7"
        Me.BoxLabel7.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel7.TabIndex = 48
        Me.BoxLabel7.Text = "7"
        Me.BoxLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel6
        '
        Me.BoxLabel6.Location = New System.Drawing.Point(627, 188)
        Me.BoxLabel6.Name = "b6"
        Me.BoxLabel6.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel6.TabIndex = 47
        Me.BoxLabel6.Text = "6"
        Me.BoxLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel5
        '
        Me.BoxLabel5.Location = New System.Drawing.Point(627, 167)
        Me.BoxLabel5.Name = "b5"
        Me.BoxLabel5.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel5.TabIndex = 46
        Me.BoxLabel5.Text = "5"
        Me.BoxLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HitLogCount
        '
        Me.HitLogCount.Location = New System.Drawing.Point(600, 81)
        Me.HitLogCount.Name = "b0"
        Me.HitLogCount.Size = New System.Drawing.Size(21, 19)
        Me.HitLogCount.TabIndex = 50
        Me.HitLogCount.Text = "0"
        Me.HitLogCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HitLogCount.Visible = False
        '
        'BoxLabel16
        '
        Me.BoxLabel16.Location = New System.Drawing.Point(627, 398)
        Me.BoxLabel16.Name = "b16"
        Me.BoxLabel16.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel16.TabIndex = 58
        Me.BoxLabel16.Text = "16"
        Me.BoxLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel15
        '
        Me.BoxLabel15.Location = New System.Drawing.Point(627, 377)
        Me.BoxLabel15.Name = "b15"
        Me.BoxLabel15.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel15.TabIndex = 57
        Me.BoxLabel15.Text = "15"
        Me.BoxLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel14
        '
        Me.BoxLabel14.Location = New System.Drawing.Point(627, 356)
        Me.BoxLabel14.Name = "b14"
        Me.BoxLabel14.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel14.TabIndex = 56
        Me.BoxLabel14.Text = "14"
        Me.BoxLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel13
        '
        Me.BoxLabel13.Location = New System.Drawing.Point(627, 335)
        Me.BoxLabel13.Name = "b13"
        Me.BoxLabel13.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel13.TabIndex = 55
        Me.BoxLabel13.Text = "13"
        Me.BoxLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel12
        '
        Me.BoxLabel12.Location = New System.Drawing.Point(627, 314)
        Me.BoxLabel12.Name = "b12"
        Me.BoxLabel12.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel12.TabIndex = 54
        Me.BoxLabel12.Text = "12"
        Me.BoxLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel11
        '
        Me.BoxLabel11.Location = New System.Drawing.Point(627, 293)
        Me.BoxLabel11.Name = "b11"
        Me.BoxLabel11.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel11.TabIndex = 53
        Me.BoxLabel11.Text = "11"
        Me.BoxLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel10
        '
        Me.BoxLabel10.Location = New System.Drawing.Point(627, 272)
        Me.BoxLabel10.Name = "b10"
        Me.BoxLabel10.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel10.TabIndex = 52
        Me.BoxLabel10.Text = "10"
        Me.BoxLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel9
        '
        Me.BoxLabel9.Location = New System.Drawing.Point(627, 251)
        Me.BoxLabel9.Name = "b9"
        Me.BoxLabel9.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel9.TabIndex = 51
        Me.BoxLabel9.Text = "9"
        Me.BoxLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel8
        '
        Me.KeyLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel8.Location = New System.Drawing.Point(654, 230)
        Me.KeyLabel8.Name = "k8"
        Me.KeyLabel8.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel8.TabIndex = 62
        Me.KeyLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel7
        '
        Me.KeyLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel7.Location = New System.Drawing.Point(654, 209)
        Me.KeyLabel7.Name = "k7"
        Me.KeyLabel7.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel7.TabIndex = 61
        Me.KeyLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel6
        '
        Me.KeyLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel6.Location = New System.Drawing.Point(654, 188)
        Me.KeyLabel6.Name = "k6"
        Me.KeyLabel6.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel6.TabIndex = 60
        Me.KeyLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel5
        '
        Me.KeyLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel5.Location = New System.Drawing.Point(654, 167)
        Me.KeyLabel5.Name = "k5"
        Me.KeyLabel5.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel5.TabIndex = 59
        Me.KeyLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel16
        '
        Me.KeyLabel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel16.Location = New System.Drawing.Point(654, 398)
        Me.KeyLabel16.Name = "k16"
        Me.KeyLabel16.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel16.TabIndex = 70
        Me.KeyLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel15
        '
        Me.KeyLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel15.Location = New System.Drawing.Point(654, 377)
        Me.KeyLabel15.Name = "k15"
        Me.KeyLabel15.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel15.TabIndex = 69
        Me.KeyLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel14
        '
        Me.KeyLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel14.Location = New System.Drawing.Point(654, 356)
        Me.KeyLabel14.Name = "k14"
        Me.KeyLabel14.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel14.TabIndex = 68
        Me.KeyLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel13
        '
        Me.KeyLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel13.Location = New System.Drawing.Point(654, 335)
        Me.KeyLabel13.Name = "k13"
        Me.KeyLabel13.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel13.TabIndex = 67
        Me.KeyLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel12
        '
        Me.KeyLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel12.Location = New System.Drawing.Point(654, 314)
        Me.KeyLabel12.Name = "k12"
        Me.KeyLabel12.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel12.TabIndex = 66
        Me.KeyLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel11
        '
        Me.KeyLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel11.Location = New System.Drawing.Point(654, 293)
        Me.KeyLabel11.Name = "k11"
        Me.KeyLabel11.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel11.TabIndex = 65
        Me.KeyLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel10
        '
        Me.KeyLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel10.Location = New System.Drawing.Point(654, 272)
        Me.KeyLabel10.Name = "k10"
        Me.KeyLabel10.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel10.TabIndex = 64
        Me.KeyLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel9
        '
        Me.KeyLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel9.Location = New System.Drawing.Point(654, 251)
        Me.KeyLabel9.Name = "k9"
        Me.KeyLabel9.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel9.TabIndex = 63
        Me.KeyLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel20
        '
        Me.BoxLabel20.Location = New System.Drawing.Point(627, 482)
        Me.BoxLabel20.Name = "b20"
        Me.BoxLabel20.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel20.TabIndex = 74
        Me.BoxLabel20.Text = "20"
        Me.BoxLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel19
        '
        Me.BoxLabel19.Location = New System.Drawing.Point(627, 461)
        Me.BoxLabel19.Name = "b19"
        Me.BoxLabel19.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel19.TabIndex = 73
        Me.BoxLabel19.Text = "19"
        Me.BoxLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel18
        '
        Me.BoxLabel18.Location = New System.Drawing.Point(627, 440)
        Me.BoxLabel18.Name = "b18"
        Me.BoxLabel18.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel18.TabIndex = 72
        Me.BoxLabel18.Text = "18"
        Me.BoxLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLabel17
        '
        Me.BoxLabel17.Location = New System.Drawing.Point(627, 419)
        Me.BoxLabel17.Name = "b17"
        Me.BoxLabel17.Size = New System.Drawing.Size(21, 19)
        Me.BoxLabel17.TabIndex = 71
        Me.BoxLabel17.Text = "17"
        Me.BoxLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel20
        '
        Me.KeyLabel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel20.Location = New System.Drawing.Point(654, 482)
        Me.KeyLabel20.Name = "k20"
        Me.KeyLabel20.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel20.TabIndex = 78
        Me.KeyLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel19
        '
        Me.KeyLabel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel19.Location = New System.Drawing.Point(654, 461)
        Me.KeyLabel19.Name = "k19"
        Me.KeyLabel19.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel19.TabIndex = 77
        Me.KeyLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel18
        '
        Me.KeyLabel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel18.Location = New System.Drawing.Point(654, 440)
        Me.KeyLabel18.Name = "k18"
        Me.KeyLabel18.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel18.TabIndex = 76
        Me.KeyLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel17
        '
        Me.KeyLabel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel17.Location = New System.Drawing.Point(654, 419)
        Me.KeyLabel17.Name = "k17"
        Me.KeyLabel17.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel17.TabIndex = 75
        Me.KeyLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel8
        '
        Me.ResultLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel8.Location = New System.Drawing.Point(694, 230)
        Me.ResultLabel8.Name = "r8"
        Me.ResultLabel8.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel8.TabIndex = 82
        Me.ResultLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel7
        '
        Me.ResultLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel7.Location = New System.Drawing.Point(694, 209)
        Me.ResultLabel7.Name = "r7"
        Me.ResultLabel7.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel7.TabIndex = 81
        Me.ResultLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel6
        '
        Me.ResultLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel6.Location = New System.Drawing.Point(694, 188)
        Me.ResultLabel6.Name = "r6"
        Me.ResultLabel6.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel6.TabIndex = 80
        Me.ResultLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel5
        '
        Me.ResultLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel5.Location = New System.Drawing.Point(694, 167)
        Me.ResultLabel5.Name = "r5"
        Me.ResultLabel5.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel5.TabIndex = 79
        Me.ResultLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel16
        '
        Me.ResultLabel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel16.Location = New System.Drawing.Point(694, 398)
        Me.ResultLabel16.Name = "r16"
        Me.ResultLabel16.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel16.TabIndex = 90
        Me.ResultLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel15
        '
        Me.ResultLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel15.Location = New System.Drawing.Point(694, 377)
        Me.ResultLabel15.Name = "r15"
        Me.ResultLabel15.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel15.TabIndex = 89
        Me.ResultLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel14
        '
        Me.ResultLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel14.Location = New System.Drawing.Point(694, 356)
        Me.ResultLabel14.Name = "r14"
        Me.ResultLabel14.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel14.TabIndex = 88
        Me.ResultLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel13
        '
        Me.ResultLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel13.Location = New System.Drawing.Point(694, 335)
        Me.ResultLabel13.Name = "r13"
        Me.ResultLabel13.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel13.TabIndex = 87
        Me.ResultLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel12
        '
        Me.ResultLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel12.Location = New System.Drawing.Point(694, 314)
        Me.ResultLabel12.Name = "r12"
        Me.ResultLabel12.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel12.TabIndex = 86
        Me.ResultLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel11
        '
        Me.ResultLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel11.Location = New System.Drawing.Point(694, 293)
        Me.ResultLabel11.Name = "r11"
        Me.ResultLabel11.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel11.TabIndex = 85
        Me.ResultLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel10
        '
        Me.ResultLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel10.Location = New System.Drawing.Point(694, 272)
        Me.ResultLabel10.Name = "r10"
        Me.ResultLabel10.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel10.TabIndex = 84
        Me.ResultLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel9
        '
        Me.ResultLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel9.Location = New System.Drawing.Point(694, 251)
        Me.ResultLabel9.Name = "r9"
        Me.ResultLabel9.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel9.TabIndex = 83
        Me.ResultLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel20
        '
        Me.ResultLabel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel20.Location = New System.Drawing.Point(694, 482)
        Me.ResultLabel20.Name = "r20"
        Me.ResultLabel20.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel20.TabIndex = 94
        Me.ResultLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel19
        '
        Me.ResultLabel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel19.Location = New System.Drawing.Point(694, 461)
        Me.ResultLabel19.Name = "r19"
        Me.ResultLabel19.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel19.TabIndex = 93
        Me.ResultLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel18
        '
        Me.ResultLabel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel18.Location = New System.Drawing.Point(694, 440)
        Me.ResultLabel18.Name = "r18"
        Me.ResultLabel18.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel18.TabIndex = 92
        Me.ResultLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel17
        '
        Me.ResultLabel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel17.Location = New System.Drawing.Point(694, 419)
        Me.ResultLabel17.Name = "r17"
        Me.ResultLabel17.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel17.TabIndex = 91
        Me.ResultLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel40
        '
        Me.ResultLabel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel40.Location = New System.Drawing.Point(810, 482)
        Me.ResultLabel40.Name = "r40"
        Me.ResultLabel40.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel40.TabIndex = 154
        Me.ResultLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel39
        '
        Me.ResultLabel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel39.Location = New System.Drawing.Point(810, 461)
        Me.ResultLabel39.Name = "r39"
        Me.ResultLabel39.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel39.TabIndex = 153
        Me.ResultLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel38
        '
        Me.ResultLabel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel38.Location = New System.Drawing.Point(810, 440)
        Me.ResultLabel38.Name = "r38"
        Me.ResultLabel38.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel38.TabIndex = 152
        Me.ResultLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel37
        '
        Me.ResultLabel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel37.Location = New System.Drawing.Point(810, 419)
        Me.ResultLabel37.Name = "r37"
        Me.ResultLabel37.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel37.TabIndex = 151
        Me.ResultLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel36
        '
        Me.ResultLabel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel36.Location = New System.Drawing.Point(810, 398)
        Me.ResultLabel36.Name = "r36"
        Me.ResultLabel36.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel36.TabIndex = 150
        Me.ResultLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel35
        '
        Me.ResultLabel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel35.Location = New System.Drawing.Point(810, 377)
        Me.ResultLabel35.Name = "r35"
        Me.ResultLabel35.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel35.TabIndex = 149
        Me.ResultLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel34
        '
        Me.ResultLabel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel34.Location = New System.Drawing.Point(810, 356)
        Me.ResultLabel34.Name = "r34"
        Me.ResultLabel34.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel34.TabIndex = 148
        Me.ResultLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel33
        '
        Me.ResultLabel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel33.Location = New System.Drawing.Point(810, 335)
        Me.ResultLabel33.Name = "r33"
        Me.ResultLabel33.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel33.TabIndex = 147
        Me.ResultLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel32
        '
        Me.ResultLabel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel32.Location = New System.Drawing.Point(810, 314)
        Me.ResultLabel32.Name = "r32"
        Me.ResultLabel32.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel32.TabIndex = 146
        Me.ResultLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel31
        '
        Me.ResultLabel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel31.Location = New System.Drawing.Point(810, 293)
        Me.ResultLabel31.Name = "r31"
        Me.ResultLabel31.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel31.TabIndex = 145
        Me.ResultLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel30
        '
        Me.ResultLabel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel30.Location = New System.Drawing.Point(810, 272)
        Me.ResultLabel30.Name = "r30"
        Me.ResultLabel30.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel30.TabIndex = 144
        Me.ResultLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel29
        '
        Me.ResultLabel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel29.Location = New System.Drawing.Point(810, 251)
        Me.ResultLabel29.Name = "r29"
        Me.ResultLabel29.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel29.TabIndex = 143
        Me.ResultLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel28
        '
        Me.ResultLabel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel28.Location = New System.Drawing.Point(810, 230)
        Me.ResultLabel28.Name = "r28"
        Me.ResultLabel28.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel28.TabIndex = 142
        Me.ResultLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel27
        '
        Me.ResultLabel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel27.Location = New System.Drawing.Point(810, 209)
        Me.ResultLabel27.Name = "r27"
        Me.ResultLabel27.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel27.TabIndex = 141
        Me.ResultLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel26
        '
        Me.ResultLabel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel26.Location = New System.Drawing.Point(810, 188)
        Me.ResultLabel26.Name = "r26"
        Me.ResultLabel26.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel26.TabIndex = 140
        Me.ResultLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel25
        '
        Me.ResultLabel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel25.Location = New System.Drawing.Point(810, 167)
        Me.ResultLabel25.Name = "r25"
        Me.ResultLabel25.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel25.TabIndex = 139
        Me.ResultLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel40
        '
        Me.KeyLabel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel40.Location = New System.Drawing.Point(770, 482)
        Me.KeyLabel40.Name = "k40"
        Me.KeyLabel40.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel40.TabIndex = 138
        Me.KeyLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel39
        '
        Me.KeyLabel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel39.Location = New System.Drawing.Point(770, 461)
        Me.KeyLabel39.Name = "k39"
        Me.KeyLabel39.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel39.TabIndex = 137
        Me.KeyLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel38
        '
        Me.KeyLabel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel38.Location = New System.Drawing.Point(770, 440)
        Me.KeyLabel38.Name = "k38"
        Me.KeyLabel38.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel38.TabIndex = 136
        Me.KeyLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel37
        '
        Me.KeyLabel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel37.Location = New System.Drawing.Point(770, 419)
        Me.KeyLabel37.Name = "k37"
        Me.KeyLabel37.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel37.TabIndex = 135
        Me.KeyLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel40
        '
        Me.ValueLabel40.Location = New System.Drawing.Point(743, 482)
        Me.ValueLabel40.Name = "b40"
        Me.ValueLabel40.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel40.TabIndex = 134
        Me.ValueLabel40.Text = "40"
        Me.ValueLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel39
        '
        Me.ValueLabel39.Location = New System.Drawing.Point(743, 461)
        Me.ValueLabel39.Name = "b39"
        Me.ValueLabel39.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel39.TabIndex = 133
        Me.ValueLabel39.Text = "39"
        Me.ValueLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel38
        '
        Me.ValueLabel38.Location = New System.Drawing.Point(743, 440)
        Me.ValueLabel38.Name = "b38"
        Me.ValueLabel38.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel38.TabIndex = 132
        Me.ValueLabel38.Text = "38"
        Me.ValueLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel37
        '
        Me.ValueLabel37.Location = New System.Drawing.Point(743, 419)
        Me.ValueLabel37.Name = "b37"
        Me.ValueLabel37.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel37.TabIndex = 131
        Me.ValueLabel37.Text = "37"
        Me.ValueLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel36
        '
        Me.KeyLabel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel36.Location = New System.Drawing.Point(770, 398)
        Me.KeyLabel36.Name = "k36"
        Me.KeyLabel36.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel36.TabIndex = 130
        Me.KeyLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel35
        '
        Me.KeyLabel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel35.Location = New System.Drawing.Point(770, 377)
        Me.KeyLabel35.Name = "k35"
        Me.KeyLabel35.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel35.TabIndex = 129
        Me.KeyLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel34
        '
        Me.KeyLabel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel34.Location = New System.Drawing.Point(770, 356)
        Me.KeyLabel34.Name = "k34"
        Me.KeyLabel34.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel34.TabIndex = 128
        Me.KeyLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel33
        '
        Me.KeyLabel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel33.Location = New System.Drawing.Point(770, 335)
        Me.KeyLabel33.Name = "k33"
        Me.KeyLabel33.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel33.TabIndex = 127
        Me.KeyLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel32
        '
        Me.KeyLabel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel32.Location = New System.Drawing.Point(770, 314)
        Me.KeyLabel32.Name = "k32"
        Me.KeyLabel32.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel32.TabIndex = 126
        Me.KeyLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel31
        '
        Me.KeyLabel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel31.Location = New System.Drawing.Point(770, 293)
        Me.KeyLabel31.Name = "k31"
        Me.KeyLabel31.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel31.TabIndex = 125
        Me.KeyLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel30
        '
        Me.KeyLabel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel30.Location = New System.Drawing.Point(770, 272)
        Me.KeyLabel30.Name = "k30"
        Me.KeyLabel30.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel30.TabIndex = 124
        Me.KeyLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel29
        '
        Me.KeyLabel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel29.Location = New System.Drawing.Point(770, 251)
        Me.KeyLabel29.Name = "k29"
        Me.KeyLabel29.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel29.TabIndex = 123
        Me.KeyLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel28
        '
        Me.KeyLabel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel28.Location = New System.Drawing.Point(770, 230)
        Me.KeyLabel28.Name = "k28"
        Me.KeyLabel28.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel28.TabIndex = 122
        Me.KeyLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel27
        '
        Me.KeyLabel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel27.Location = New System.Drawing.Point(770, 209)
        Me.KeyLabel27.Name = "k27"
        Me.KeyLabel27.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel27.TabIndex = 121
        Me.KeyLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel26
        '
        Me.KeyLabel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel26.Location = New System.Drawing.Point(770, 188)
        Me.KeyLabel26.Name = "k26"
        Me.KeyLabel26.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel26.TabIndex = 120
        Me.KeyLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel25
        '
        Me.KeyLabel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel25.Location = New System.Drawing.Point(770, 167)
        Me.KeyLabel25.Name = "k25"
        Me.KeyLabel25.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel25.TabIndex = 119
        Me.KeyLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel36
        '
        Me.ValueLabel36.Location = New System.Drawing.Point(743, 398)
        Me.ValueLabel36.Name = "b36"
        Me.ValueLabel36.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel36.TabIndex = 118
        Me.ValueLabel36.Text = "36"
        Me.ValueLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel35
        '
        Me.ValueLabel35.Location = New System.Drawing.Point(743, 377)
        Me.ValueLabel35.Name = "b35"
        Me.ValueLabel35.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel35.TabIndex = 117
        Me.ValueLabel35.Text = "35"
        Me.ValueLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel34
        '
        Me.ValueLabel34.Location = New System.Drawing.Point(743, 356)
        Me.ValueLabel34.Name = "b34"
        Me.ValueLabel34.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel34.TabIndex = 116
        Me.ValueLabel34.Text = "34"
        Me.ValueLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel33
        '
        Me.ValueLabel33.Location = New System.Drawing.Point(743, 335)
        Me.ValueLabel33.Name = "b33"
        Me.ValueLabel33.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel33.TabIndex = 115
        Me.ValueLabel33.Text = "33"
        Me.ValueLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel32
        '
        Me.ValueLabel32.Location = New System.Drawing.Point(743, 314)
        Me.ValueLabel32.Name = "b32"
        Me.ValueLabel32.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel32.TabIndex = 114
        Me.ValueLabel32.Text = "32"
        Me.ValueLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel31
        '
        Me.ValueLabel31.Location = New System.Drawing.Point(743, 293)
        Me.ValueLabel31.Name = "b31"
        Me.ValueLabel31.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel31.TabIndex = 113
        Me.ValueLabel31.Text = "31"
        Me.ValueLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel30
        '
        Me.ValueLabel30.Location = New System.Drawing.Point(743, 272)
        Me.ValueLabel30.Name = "b30"
        Me.ValueLabel30.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel30.TabIndex = 112
        Me.ValueLabel30.Text = "30"
        Me.ValueLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel29
        '
        Me.ValueLabel29.Location = New System.Drawing.Point(743, 251)
        Me.ValueLabel29.Name = "b29"
        Me.ValueLabel29.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel29.TabIndex = 111
        Me.ValueLabel29.Text = "29"
        Me.ValueLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel28
        '
        Me.ValueLabel28.Location = New System.Drawing.Point(743, 230)
        Me.ValueLabel28.Name = "b28"
        Me.ValueLabel28.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel28.TabIndex = 110
        Me.ValueLabel28.Text = "28"
        Me.ValueLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel27
        '
        Me.ValueLabel27.Location = New System.Drawing.Point(743, 209)
        Me.ValueLabel27.Name = "b27"
        Me.ValueLabel27.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel27.TabIndex = 109
        Me.ValueLabel27.Text = "27"
        Me.ValueLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel26
        '
        Me.ValueLabel26.Location = New System.Drawing.Point(743, 188)
        Me.ValueLabel26.Name = "b26"
        Me.ValueLabel26.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel26.TabIndex = 108
        Me.ValueLabel26.Text = "26"
        Me.ValueLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel25
        '
        Me.ValueLabel25.Location = New System.Drawing.Point(743, 167)
        Me.ValueLabel25.Name = "b25"
        Me.ValueLabel25.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel25.TabIndex = 107
        Me.ValueLabel25.Text = "25"
        Me.ValueLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel24
        '
        Me.ResultLabel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel24.Location = New System.Drawing.Point(810, 146)
        Me.ResultLabel24.Name = "r24"
        Me.ResultLabel24.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel24.TabIndex = 106
        Me.ResultLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel24
        '
        Me.KeyLabel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel24.Location = New System.Drawing.Point(770, 146)
        Me.KeyLabel24.Name = "k24"
        Me.KeyLabel24.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel24.TabIndex = 105
        Me.KeyLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel23
        '
        Me.ResultLabel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel23.Location = New System.Drawing.Point(810, 125)
        Me.ResultLabel23.Name = "r23"
        Me.ResultLabel23.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel23.TabIndex = 104
        Me.ResultLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel23
        '
        Me.KeyLabel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel23.Location = New System.Drawing.Point(770, 125)
        Me.KeyLabel23.Name = "k23"
        Me.KeyLabel23.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel23.TabIndex = 103
        Me.KeyLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel22
        '
        Me.ResultLabel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel22.Location = New System.Drawing.Point(810, 104)
        Me.ResultLabel22.Name = "r22"
        Me.ResultLabel22.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel22.TabIndex = 102
        Me.ResultLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel22
        '
        Me.KeyLabel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel22.Location = New System.Drawing.Point(770, 104)
        Me.KeyLabel22.Name = "k22"
        Me.KeyLabel22.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel22.TabIndex = 101
        Me.KeyLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel21
        '
        Me.ResultLabel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel21.Location = New System.Drawing.Point(810, 83)
        Me.ResultLabel21.Name = "r21"
        Me.ResultLabel21.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel21.TabIndex = 100
        Me.ResultLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel24
        '
        Me.ValueLabel24.Location = New System.Drawing.Point(743, 146)
        Me.ValueLabel24.Name = "b24"
        Me.ValueLabel24.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel24.TabIndex = 99
        Me.ValueLabel24.Text = "24"
        Me.ValueLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel23
        '
        Me.ValueLabel23.Location = New System.Drawing.Point(743, 125)
        Me.ValueLabel23.Name = "b23"
        Me.ValueLabel23.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel23.TabIndex = 98
        Me.ValueLabel23.Text = "23"
        Me.ValueLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel22
        '
        Me.ValueLabel22.Location = New System.Drawing.Point(743, 104)
        Me.ValueLabel22.Name = "b22"
        Me.ValueLabel22.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel22.TabIndex = 97
        Me.ValueLabel22.Text = "22"
        Me.ValueLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueLabel21
        '
        Me.ValueLabel21.Location = New System.Drawing.Point(743, 83)
        Me.ValueLabel21.Name = "b21"
        Me.ValueLabel21.Size = New System.Drawing.Size(21, 19)
        Me.ValueLabel21.TabIndex = 96
        Me.ValueLabel21.Text = "21"
        Me.ValueLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyLabel21
        '
        Me.KeyLabel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyLabel21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.KeyLabel21.Location = New System.Drawing.Point(770, 83)
        Me.KeyLabel21.Name = "k21"
        Me.KeyLabel21.Size = New System.Drawing.Size(34, 17)
        Me.KeyLabel21.TabIndex = 95
        Me.KeyLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel60
        '
        Me.ResultLabel60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel60.Location = New System.Drawing.Point(928, 482)
        Me.ResultLabel60.Name = "r60"
        Me.ResultLabel60.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel60.TabIndex = 214
        Me.ResultLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel59
        '
        Me.ResultLabel59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel59.Location = New System.Drawing.Point(928, 461)
        Me.ResultLabel59.Name = "r59"
        Me.ResultLabel59.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel59.TabIndex = 213
        Me.ResultLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel58
        '
        Me.ResultLabel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel58.Location = New System.Drawing.Point(928, 440)
        Me.ResultLabel58.Name = "r58"
        Me.ResultLabel58.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel58.TabIndex = 212
        Me.ResultLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel57
        '
        Me.ResultLabel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel57.Location = New System.Drawing.Point(928, 419)
        Me.ResultLabel57.Name = "r57"
        Me.ResultLabel57.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel57.TabIndex = 211
        Me.ResultLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel56
        '
        Me.ResultLabel56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel56.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel56.Location = New System.Drawing.Point(928, 398)
        Me.ResultLabel56.Name = "r56"
        Me.ResultLabel56.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel56.TabIndex = 210
        Me.ResultLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel55
        '
        Me.ResultLabel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel55.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel55.Location = New System.Drawing.Point(928, 377)
        Me.ResultLabel55.Name = "r55"
        Me.ResultLabel55.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel55.TabIndex = 209
        Me.ResultLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel54
        '
        Me.ResultLabel54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel54.Location = New System.Drawing.Point(928, 356)
        Me.ResultLabel54.Name = "r54"
        Me.ResultLabel54.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel54.TabIndex = 208
        Me.ResultLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultLabel53
        '
        Me.ResultLabel53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ResultLabel53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ResultLabel53.Location = New System.Drawing.Point(928, 335)
        Me.ResultLabel53.Name = "r53"
        Me.ResultLabel53.Size = New System.Drawing.Size(34, 17)
        Me.ResultLabel53.TabIndex = 207
        Me.ResultLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR52
        '
        Me.CellR52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR52.Location = New System.Drawing.Point(928, 314)
        Me.CellR52.Name = "r52"
        Me.CellR52.Size = New System.Drawing.Size(34, 17)
        Me.CellR52.TabIndex = 206
        Me.CellR52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR51
        '
        Me.CellR51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR51.Location = New System.Drawing.Point(928, 293)
        Me.CellR51.Name = "r51"
        Me.CellR51.Size = New System.Drawing.Size(34, 17)
        Me.CellR51.TabIndex = 205
        Me.CellR51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR50
        '
        Me.CellR50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR50.Location = New System.Drawing.Point(928, 272)
        Me.CellR50.Name = "r50"
        Me.CellR50.Size = New System.Drawing.Size(34, 17)
        Me.CellR50.TabIndex = 204
        Me.CellR50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR49
        '
        Me.CellR49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR49.Location = New System.Drawing.Point(928, 251)
        Me.CellR49.Name = "r49"
        Me.CellR49.Size = New System.Drawing.Size(34, 17)
        Me.CellR49.TabIndex = 203
        Me.CellR49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR48
        '
        Me.CellR48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR48.Location = New System.Drawing.Point(928, 230)
        Me.CellR48.Name = "r48"
        Me.CellR48.Size = New System.Drawing.Size(34, 17)
        Me.CellR48.TabIndex = 202
        Me.CellR48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR47
        '
        Me.CellR47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR47.Location = New System.Drawing.Point(928, 209)
        Me.CellR47.Name = "r47"
        Me.CellR47.Size = New System.Drawing.Size(34, 17)
        Me.CellR47.TabIndex = 201
        Me.CellR47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR46
        '
        Me.CellR46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR46.Location = New System.Drawing.Point(928, 188)
        Me.CellR46.Name = "r46"
        Me.CellR46.Size = New System.Drawing.Size(34, 17)
        Me.CellR46.TabIndex = 200
        Me.CellR46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR45
        '
        Me.CellR45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR45.Location = New System.Drawing.Point(928, 167)
        Me.CellR45.Name = "r45"
        Me.CellR45.Size = New System.Drawing.Size(34, 17)
        Me.CellR45.TabIndex = 199
        Me.CellR45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK60
        '
        Me.CellK60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK60.Location = New System.Drawing.Point(888, 482)
        Me.CellK60.Name = "k60"
        Me.CellK60.Size = New System.Drawing.Size(34, 17)
        Me.CellK60.TabIndex = 198
        Me.CellK60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK59
        '
        Me.CellK59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK59.Location = New System.Drawing.Point(888, 461)
        Me.CellK59.Name = "k59"
        Me.CellK59.Size = New System.Drawing.Size(34, 17)
        Me.CellK59.TabIndex = 197
        Me.CellK59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK58
        '
        Me.CellK58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK58.Location = New System.Drawing.Point(888, 440)
        Me.CellK58.Name = "k58"
        Me.CellK58.Size = New System.Drawing.Size(34, 17)
        Me.CellK58.TabIndex = 196
        Me.CellK58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK57
        '
        Me.CellK57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK57.Location = New System.Drawing.Point(888, 419)
        Me.CellK57.Name = "k57"
        Me.CellK57.Size = New System.Drawing.Size(34, 17)
        Me.CellK57.TabIndex = 195
        Me.CellK57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB60
        '
        Me.CellB60.Location = New System.Drawing.Point(861, 482)
        Me.CellB60.Name = "b60"
        Me.CellB60.Size = New System.Drawing.Size(21, 19)
        Me.CellB60.TabIndex = 194
        Me.CellB60.Text = "60"
        Me.CellB60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB59
        '
        Me.CellB59.Location = New System.Drawing.Point(861, 461)
        Me.CellB59.Name = "b59"
        Me.CellB59.Size = New System.Drawing.Size(21, 19)
        Me.CellB59.TabIndex = 193
        Me.CellB59.Text = "59"
        Me.CellB59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB58
        '
        Me.CellB58.Location = New System.Drawing.Point(861, 440)
        Me.CellB58.Name = "b58"
        Me.CellB58.Size = New System.Drawing.Size(21, 19)
        Me.CellB58.TabIndex = 192
        Me.CellB58.Text = "58"
        Me.CellB58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB57
        '
        Me.CellB57.Location = New System.Drawing.Point(861, 419)
        Me.CellB57.Name = "b57"
        Me.CellB57.Size = New System.Drawing.Size(21, 19)
        Me.CellB57.TabIndex = 191
        Me.CellB57.Text = "57"
        Me.CellB57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK56
        '
        Me.CellK56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK56.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK56.Location = New System.Drawing.Point(888, 398)
        Me.CellK56.Name = "k56"
        Me.CellK56.Size = New System.Drawing.Size(34, 17)
        Me.CellK56.TabIndex = 190
        Me.CellK56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK55
        '
        Me.CellK55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK55.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK55.Location = New System.Drawing.Point(888, 377)
        Me.CellK55.Name = "k55"
        Me.CellK55.Size = New System.Drawing.Size(34, 17)
        Me.CellK55.TabIndex = 189
        Me.CellK55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK54
        '
        Me.CellK54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK54.Location = New System.Drawing.Point(888, 356)
        Me.CellK54.Name = "k54"
        Me.CellK54.Size = New System.Drawing.Size(34, 17)
        Me.CellK54.TabIndex = 188
        Me.CellK54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK53
        '
        Me.CellK53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK53.Location = New System.Drawing.Point(888, 335)
        Me.CellK53.Name = "k53"
        Me.CellK53.Size = New System.Drawing.Size(34, 17)
        Me.CellK53.TabIndex = 187
        Me.CellK53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK52
        '
        Me.CellK52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK52.Location = New System.Drawing.Point(888, 314)
        Me.CellK52.Name = "k52"
        Me.CellK52.Size = New System.Drawing.Size(34, 17)
        Me.CellK52.TabIndex = 186
        Me.CellK52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK51
        '
        Me.CellK51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK51.Location = New System.Drawing.Point(888, 293)
        Me.CellK51.Name = "k51"
        Me.CellK51.Size = New System.Drawing.Size(34, 17)
        Me.CellK51.TabIndex = 185
        Me.CellK51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK50
        '
        Me.CellK50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK50.Location = New System.Drawing.Point(888, 272)
        Me.CellK50.Name = "k50"
        Me.CellK50.Size = New System.Drawing.Size(34, 17)
        Me.CellK50.TabIndex = 184
        Me.CellK50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK49
        '
        Me.CellK49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK49.Location = New System.Drawing.Point(888, 251)
        Me.CellK49.Name = "k49"
        Me.CellK49.Size = New System.Drawing.Size(34, 17)
        Me.CellK49.TabIndex = 183
        Me.CellK49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK48
        '
        Me.CellK48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK48.Location = New System.Drawing.Point(888, 230)
        Me.CellK48.Name = "k48"
        Me.CellK48.Size = New System.Drawing.Size(34, 17)
        Me.CellK48.TabIndex = 182
        Me.CellK48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK47
        '
        Me.CellK47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK47.Location = New System.Drawing.Point(888, 209)
        Me.CellK47.Name = "k47"
        Me.CellK47.Size = New System.Drawing.Size(34, 17)
        Me.CellK47.TabIndex = 181
        Me.CellK47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK46
        '
        Me.CellK46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK46.Location = New System.Drawing.Point(888, 188)
        Me.CellK46.Name = "k46"
        Me.CellK46.Size = New System.Drawing.Size(34, 17)
        Me.CellK46.TabIndex = 180
        Me.CellK46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK45
        '
        Me.CellK45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK45.Location = New System.Drawing.Point(888, 167)
        Me.CellK45.Name = "k45"
        Me.CellK45.Size = New System.Drawing.Size(34, 17)
        Me.CellK45.TabIndex = 179
        Me.CellK45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB56
        '
        Me.CellB56.Location = New System.Drawing.Point(861, 398)
        Me.CellB56.Name = "b56"
        Me.CellB56.Size = New System.Drawing.Size(21, 19)
        Me.CellB56.TabIndex = 178
        Me.CellB56.Text = "56"
        Me.CellB56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB55
        '
        Me.CellB55.Location = New System.Drawing.Point(861, 377)
        Me.CellB55.Name = "b55"
        Me.CellB55.Size = New System.Drawing.Size(21, 19)
        Me.CellB55.TabIndex = 177
        Me.CellB55.Text = "55"
        Me.CellB55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB54
        '
        Me.CellB54.Location = New System.Drawing.Point(861, 356)
        Me.CellB54.Name = "b54"
        Me.CellB54.Size = New System.Drawing.Size(21, 19)
        Me.CellB54.TabIndex = 176
        Me.CellB54.Text = "54"
        Me.CellB54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB53
        '
        Me.CellB53.Location = New System.Drawing.Point(861, 335)
        Me.CellB53.Name = "b53"
        Me.CellB53.Size = New System.Drawing.Size(21, 19)
        Me.CellB53.TabIndex = 175
        Me.CellB53.Text = "53"
        Me.CellB53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB52
        '
        Me.CellB52.Location = New System.Drawing.Point(861, 314)
        Me.CellB52.Name = "b52"
        Me.CellB52.Size = New System.Drawing.Size(21, 19)
        Me.CellB52.TabIndex = 174
        Me.CellB52.Text = "52"
        Me.CellB52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB51
        '
        Me.CellB51.Location = New System.Drawing.Point(861, 293)
        Me.CellB51.Name = "b51"
        Me.CellB51.Size = New System.Drawing.Size(21, 19)
        Me.CellB51.TabIndex = 173
        Me.CellB51.Text = "51"
        Me.CellB51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB50
        '
        Me.CellB50.Location = New System.Drawing.Point(861, 272)
        Me.CellB50.Name = "b50"
        Me.CellB50.Size = New System.Drawing.Size(21, 19)
        Me.CellB50.TabIndex = 172
        Me.CellB50.Text = "50"
        Me.CellB50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB49
        '
        Me.CellB49.Location = New System.Drawing.Point(861, 251)
        Me.CellB49.Name = "b49"
        Me.CellB49.Size = New System.Drawing.Size(21, 19)
        Me.CellB49.TabIndex = 171
        Me.CellB49.Text = "49"
        Me.CellB49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB48
        '
        Me.CellB48.Location = New System.Drawing.Point(861, 230)
        Me.CellB48.Name = "b48"
        Me.CellB48.Size = New System.Drawing.Size(21, 19)
        Me.CellB48.TabIndex = 170
        Me.CellB48.Text = "48"
        Me.CellB48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB47
        '
        Me.CellB47.Location = New System.Drawing.Point(861, 209)
        Me.CellB47.Name = "b47"
        Me.CellB47.Size = New System.Drawing.Size(21, 19)
        Me.CellB47.TabIndex = 169
        Me.CellB47.Text = "47"
        Me.CellB47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB46
        '
        Me.CellB46.Location = New System.Drawing.Point(861, 188)
        Me.CellB46.Name = "b46"
        Me.CellB46.Size = New System.Drawing.Size(21, 19)
        Me.CellB46.TabIndex = 168
        Me.CellB46.Text = "46"
        Me.CellB46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB45
        '
        Me.CellB45.Location = New System.Drawing.Point(861, 167)
        Me.CellB45.Name = "b45"
        Me.CellB45.Size = New System.Drawing.Size(21, 19)
        Me.CellB45.TabIndex = 167
        Me.CellB45.Text = "45"
        Me.CellB45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR44
        '
        Me.CellR44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR44.Location = New System.Drawing.Point(928, 146)
        Me.CellR44.Name = "r44"
        Me.CellR44.Size = New System.Drawing.Size(34, 17)
        Me.CellR44.TabIndex = 166
        Me.CellR44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK44
        '
        Me.CellK44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK44.Location = New System.Drawing.Point(888, 146)
        Me.CellK44.Name = "k44"
        Me.CellK44.Size = New System.Drawing.Size(34, 17)
        Me.CellK44.TabIndex = 165
        Me.CellK44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR43
        '
        Me.CellR43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR43.Location = New System.Drawing.Point(928, 125)
        Me.CellR43.Name = "r43"
        Me.CellR43.Size = New System.Drawing.Size(34, 17)
        Me.CellR43.TabIndex = 164
        Me.CellR43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK43
        '
        Me.CellK43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK43.Location = New System.Drawing.Point(888, 125)
        Me.CellK43.Name = "k43"
        Me.CellK43.Size = New System.Drawing.Size(34, 17)
        Me.CellK43.TabIndex = 163
        Me.CellK43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR42
        '
        Me.CellR42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR42.Location = New System.Drawing.Point(928, 104)
        Me.CellR42.Name = "r42"
        Me.CellR42.Size = New System.Drawing.Size(34, 17)
        Me.CellR42.TabIndex = 162
        Me.CellR42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK42
        '
        Me.CellK42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK42.Location = New System.Drawing.Point(888, 104)
        Me.CellK42.Name = "k42"
        Me.CellK42.Size = New System.Drawing.Size(34, 17)
        Me.CellK42.TabIndex = 161
        Me.CellK42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellR41
        '
        Me.CellR41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellR41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellR41.Location = New System.Drawing.Point(928, 83)
        Me.CellR41.Name = "r41"
        Me.CellR41.Size = New System.Drawing.Size(34, 17)
        Me.CellR41.TabIndex = 160
        Me.CellR41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB44
        '
        Me.CellB44.Location = New System.Drawing.Point(861, 146)
        Me.CellB44.Name = "b44"
        Me.CellB44.Size = New System.Drawing.Size(21, 19)
        Me.CellB44.TabIndex = 159
        Me.CellB44.Text = "44"
        Me.CellB44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB43
        '
        Me.CellB43.Location = New System.Drawing.Point(861, 125)
        Me.CellB43.Name = "b43"
        Me.CellB43.Size = New System.Drawing.Size(21, 19)
        Me.CellB43.TabIndex = 158
        Me.CellB43.Text = "43"
        Me.CellB43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB42
        '
        Me.CellB42.Location = New System.Drawing.Point(861, 104)
        Me.CellB42.Name = "b42"
        Me.CellB42.Size = New System.Drawing.Size(21, 19)
        Me.CellB42.TabIndex = 157
        Me.CellB42.Text = "42"
        Me.CellB42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellB41
        '
        Me.CellB41.Location = New System.Drawing.Point(861, 83)
        Me.CellB41.Name = "b41"
        Me.CellB41.Size = New System.Drawing.Size(21, 19)
        Me.CellB41.TabIndex = 156
        Me.CellB41.Text = "41"
        Me.CellB41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CellK41
        '
        Me.CellK41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CellK41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CellK41.Location = New System.Drawing.Point(888, 83)
        Me.CellK41.Name = "k41"
        Me.CellK41.Size = New System.Drawing.Size(34, 17)
        Me.CellK41.TabIndex = 155
        Me.CellK41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StOddsLabel
        '
        Me.StOddsLabel.BackColor = System.Drawing.Color.Violet
        Me.StOddsLabel.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.StOddsLabel.Location = New System.Drawing.Point(490, 290)
        Me.StOddsLabel.Name = "stkaku"
        Me.StOddsLabel.Size = New System.Drawing.Size(48, 21)
        Me.StOddsLabel.TabIndex = 215
        Me.StOddsLabel.Text = "1/19.5"
        Me.StOddsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OddsLabel
        '
        Me.OddsLabel.BackColor = System.Drawing.Color.Lime
        Me.OddsLabel.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.OddsLabel.Location = New System.Drawing.Point(487, 129)
        Me.OddsLabel.Name = "kaku"
        Me.OddsLabel.Size = New System.Drawing.Size(51, 21)
        Me.OddsLabel.TabIndex = 216
        Me.OddsLabel.Text = "1/99.9"
        Me.OddsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JiOddsLabel
        '
        Me.JiOddsLabel.BackColor = System.Drawing.Color.Violet
        Me.JiOddsLabel.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.JiOddsLabel.Location = New System.Drawing.Point(487, 337)
        Me.JiOddsLabel.Name = "jikaku"
        Me.JiOddsLabel.Size = New System.Drawing.Size(51, 21)
        Me.JiOddsLabel.TabIndex = 217
        Me.JiOddsLabel.Text = "1/99.9"
        Me.JiOddsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'waku1
        '
        Me.waku1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.waku1.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.waku1.Location = New System.Drawing.Point(18, 219)
        Me.waku1.Name = "waku1"
        Me.waku1.Size = New System.Drawing.Size(185, 209)
        Me.waku1.TabIndex = 218
        Me.waku1.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "り" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "訳"
        Me.waku1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Item14
        '
        Me.Item14.AutoSize = True
        Me.Item14.BackColor = System.Drawing.Color.Lime
        Me.Item14.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item14.Location = New System.Drawing.Point(328, 103)
        Me.Item14.Name = "n14"
        Me.Item14.Size = New System.Drawing.Size(43, 15)
        Me.Item14.TabIndex = 219
        Me.Item14.Text = "回転数"
        Me.Item14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item15
        '
        Me.Item15.AutoSize = True
        Me.Item15.BackColor = System.Drawing.Color.Lime
        Me.Item15.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item15.Location = New System.Drawing.Point(405, 104)
        Me.Item15.Name = "n15"
        Me.Item15.Size = New System.Drawing.Size(31, 15)
        Me.Item15.TabIndex = 220
        Me.Item15.Text = "出目"
        Me.Item15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item13
        '
        Me.Item13.AutoSize = True
        Me.Item13.BackColor = System.Drawing.Color.Lime
        Me.Item13.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item13.Location = New System.Drawing.Point(258, 129)
        Me.Item13.Name = "n13"
        Me.Item13.Size = New System.Drawing.Size(31, 15)
        Me.Item13.TabIndex = 221
        Me.Item13.Text = "通常"
        Me.Item13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item19
        '
        Me.Item19.AutoSize = True
        Me.Item19.BackColor = System.Drawing.Color.Violet
        Me.Item19.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item19.Location = New System.Drawing.Point(268, 290)
        Me.Item19.Name = "n19"
        Me.Item19.Size = New System.Drawing.Size(21, 15)
        Me.Item19.TabIndex = 222
        Me.Item19.Text = "ST"
        Me.Item19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item20
        '
        Me.Item20.AutoSize = True
        Me.Item20.BackColor = System.Drawing.Color.Violet
        Me.Item20.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item20.Location = New System.Drawing.Point(258, 339)
        Me.Item20.Name = "n20"
        Me.Item20.Size = New System.Drawing.Size(31, 15)
        Me.Item20.TabIndex = 223
        Me.Item20.Text = "時短"
        Me.Item20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item17
        '
        Me.Item17.AutoSize = True
        Me.Item17.BackColor = System.Drawing.Color.Violet
        Me.Item17.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item17.Location = New System.Drawing.Point(289, 213)
        Me.Item17.Name = "n17"
        Me.Item17.Size = New System.Drawing.Size(43, 15)
        Me.Item17.TabIndex = 224
        Me.Item17.Text = "ラウンド"
        Me.Item17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item18
        '
        Me.Item18.AutoSize = True
        Me.Item18.BackColor = System.Drawing.Color.Violet
        Me.Item18.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item18.Location = New System.Drawing.Point(420, 206)
        Me.Item18.Name = "n18"
        Me.Item18.Size = New System.Drawing.Size(55, 30)
        Me.Item18.TabIndex = 225
        Me.Item18.Text = "時短回数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ST10回)"
        Me.Item18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label9.Location = New System.Drawing.Point(654, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 22)
        Me.Label9.TabIndex = 226
        Me.Label9.Text = "当り履歴"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item10
        '
        Me.Item10.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item10.Location = New System.Drawing.Point(46, 47)
        Me.Item10.Name = "n10"
        Me.Item10.Size = New System.Drawing.Size(72, 37)
        Me.Item10.TabIndex = 227
        Me.Item10.Text = "通常時当り確率"
        Me.Item10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Item10.Visible = False
        '
        'Item11
        '
        Me.Item11.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item11.Location = New System.Drawing.Point(281, 40)
        Me.Item11.Name = "n11"
        Me.Item11.Size = New System.Drawing.Size(72, 20)
        Me.Item11.TabIndex = 228
        Me.Item11.Text = "回転効率"
        Me.Item11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item12
        '
        Me.Item12.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item12.Location = New System.Drawing.Point(250, 56)
        Me.Item12.Name = "n12"
        Me.Item12.Size = New System.Drawing.Size(119, 17)
        Me.Item12.TabIndex = 229
        Me.Item12.Text = "(1回転に要する玉数)"
        Me.Item12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item16
        '
        Me.Item16.AutoSize = True
        Me.Item16.BackColor = System.Drawing.Color.Lime
        Me.Item16.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item16.Location = New System.Drawing.Point(487, 103)
        Me.Item16.Name = "n16"
        Me.Item16.Size = New System.Drawing.Size(51, 15)
        Me.Item16.TabIndex = 230
        Me.Item16.Text = "当り確率"
        Me.Item16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label14.Location = New System.Drawing.Point(648, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 13)
        Me.Label14.TabIndex = 231
        Me.Label14.Text = "回転数"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label15.Location = New System.Drawing.Point(694, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.TabIndex = 232
        Me.Label15.Text = "R数"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'waku2
        '
        Me.waku2.BackColor = System.Drawing.Color.Violet
        Me.waku2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.waku2.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.waku2.Location = New System.Drawing.Point(249, 198)
        Me.waku2.Name = "waku2"
        Me.waku2.Size = New System.Drawing.Size(309, 175)
        Me.waku2.TabIndex = 233
        Me.waku2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lime
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label1.Location = New System.Drawing.Point(249, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(309, 89)
        Me.Label1.TabIndex = 234
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Item21
        '
        Me.Item21.AutoSize = True
        Me.Item21.BackColor = System.Drawing.Color.Violet
        Me.Item21.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item21.Location = New System.Drawing.Point(328, 259)
        Me.Item21.Name = "n21"
        Me.Item21.Size = New System.Drawing.Size(43, 15)
        Me.Item21.TabIndex = 235
        Me.Item21.Text = "回転数"
        Me.Item21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item22
        '
        Me.Item22.AutoSize = True
        Me.Item22.BackColor = System.Drawing.Color.Violet
        Me.Item22.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item22.Location = New System.Drawing.Point(405, 257)
        Me.Item22.Name = "n22"
        Me.Item22.Size = New System.Drawing.Size(31, 15)
        Me.Item22.TabIndex = 236
        Me.Item22.Text = "出目"
        Me.Item22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item23
        '
        Me.Item23.AutoSize = True
        Me.Item23.BackColor = System.Drawing.Color.Violet
        Me.Item23.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item23.Location = New System.Drawing.Point(490, 257)
        Me.Item23.Name = "n23"
        Me.Item23.Size = New System.Drawing.Size(51, 15)
        Me.Item23.TabIndex = 237
        Me.Item23.Text = "当り確率"
        Me.Item23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item24
        '
        Me.Item24.AutoSize = True
        Me.Item24.BackColor = System.Drawing.Color.Lime
        Me.Item24.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item24.ForeColor = System.Drawing.Color.Red
        Me.Item24.Location = New System.Drawing.Point(432, 103)
        Me.Item24.Name = "n24"
        Me.Item24.Size = New System.Drawing.Size(43, 15)
        Me.Item24.TabIndex = 238
        Me.Item24.Text = "7で当り"
        Me.Item24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Violet
        Me.Label2.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(432, 257)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 15)
        Me.Label2.TabIndex = 239
        Me.Label2.Text = "7で当り"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item25
        '
        Me.Item25.AutoSize = True
        Me.Item25.Font = New System.Drawing.Font("Yu Gothic UI", 14.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point)
        Me.Item25.ForeColor = System.Drawing.Color.DarkViolet
        Me.Item25.Location = New System.Drawing.Point(29, 9)
        Me.Item25.Name = "n25"
        Me.Item25.Size = New System.Drawing.Size(470, 25)
        Me.Item25.TabIndex = 240
        Me.Item25.Text = "PA大海物語4Withアグネス・ラム99ver確率検証シミュレータ"
        Me.Item25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data4
        '
        Me.data4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.data4.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data4.Location = New System.Drawing.Point(2, 123)
        Me.data4.Name = "data4"
        Me.data4.Size = New System.Drawing.Size(46, 21)
        Me.data4.TabIndex = 241
        Me.data4.Text = "0"
        Me.data4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.data4.Visible = False
        '
        'data5
        '
        Me.data5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.data5.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data5.Location = New System.Drawing.Point(2, 146)
        Me.data5.Name = "data5"
        Me.data5.Size = New System.Drawing.Size(46, 21)
        Me.data5.TabIndex = 242
        Me.data5.Text = "0"
        Me.data5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.data5.Visible = False
        '
        'data6
        '
        Me.data6.BackColor = System.Drawing.Color.Yellow
        Me.data6.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data6.Location = New System.Drawing.Point(320, 448)
        Me.data6.Name = "data6"
        Me.data6.Size = New System.Drawing.Size(86, 21)
        Me.data6.TabIndex = 243
        Me.data6.Text = "0"
        Me.data6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data7
        '
        Me.data7.BackColor = System.Drawing.Color.Yellow
        Me.data7.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data7.Location = New System.Drawing.Point(320, 479)
        Me.data7.Name = "data7"
        Me.data7.Size = New System.Drawing.Size(86, 21)
        Me.data7.TabIndex = 244
        Me.data7.Text = "0"
        Me.data7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data8
        '
        Me.data8.BackColor = System.Drawing.Color.Yellow
        Me.data8.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data8.Location = New System.Drawing.Point(452, 446)
        Me.data8.Name = "data8"
        Me.data8.Size = New System.Drawing.Size(86, 21)
        Me.data8.TabIndex = 245
        Me.data8.Text = "0"
        Me.data8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data9
        '
        Me.data9.BackColor = System.Drawing.Color.Yellow
        Me.data9.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data9.Location = New System.Drawing.Point(452, 479)
        Me.data9.Name = "data9"
        Me.data9.Size = New System.Drawing.Size(86, 21)
        Me.data9.TabIndex = 246
        Me.data9.Text = "0"
        Me.data9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'data10
        '
        Me.data10.BackColor = System.Drawing.Color.Yellow
        Me.data10.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.data10.Location = New System.Drawing.Point(452, 510)
        Me.data10.Name = "data10"
        Me.data10.Size = New System.Drawing.Size(86, 21)
        Me.data10.TabIndex = 248
        Me.data10.Text = "0"
        Me.data10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item26
        '
        Me.Item26.AutoSize = True
        Me.Item26.BackColor = System.Drawing.Color.Yellow
        Me.Item26.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item26.Location = New System.Drawing.Point(267, 452)
        Me.Item26.Name = "n26"
        Me.Item26.Size = New System.Drawing.Size(43, 15)
        Me.Item26.TabIndex = 249
        Me.Item26.Text = "低確率"
        Me.Item26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item27
        '
        Me.Item27.AutoSize = True
        Me.Item27.BackColor = System.Drawing.Color.Yellow
        Me.Item27.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item27.Location = New System.Drawing.Point(267, 484)
        Me.Item27.Name = "n27"
        Me.Item27.Size = New System.Drawing.Size(43, 15)
        Me.Item27.TabIndex = 250
        Me.Item27.Text = "高確率"
        Me.Item27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item28
        '
        Me.Item28.AutoSize = True
        Me.Item28.BackColor = System.Drawing.Color.Yellow
        Me.Item28.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item28.Location = New System.Drawing.Point(403, 450)
        Me.Item28.Name = "n28"
        Me.Item28.Size = New System.Drawing.Size(33, 15)
        Me.Item28.TabIndex = 251
        Me.Item28.Text = "MAX"
        Me.Item28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item29
        '
        Me.Item29.AutoSize = True
        Me.Item29.BackColor = System.Drawing.Color.Yellow
        Me.Item29.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item29.Location = New System.Drawing.Point(405, 484)
        Me.Item29.Name = "n29"
        Me.Item29.Size = New System.Drawing.Size(21, 15)
        Me.Item29.TabIndex = 252
        Me.Item29.Text = "6R"
        Me.Item29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item30
        '
        Me.Item30.AutoSize = True
        Me.Item30.BackColor = System.Drawing.Color.Yellow
        Me.Item30.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item30.Location = New System.Drawing.Point(404, 515)
        Me.Item30.Name = "n30"
        Me.Item30.Size = New System.Drawing.Size(21, 15)
        Me.Item30.TabIndex = 253
        Me.Item30.Text = "4R"
        Me.Item30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item31
        '
        Me.Item31.AutoSize = True
        Me.Item31.BackColor = System.Drawing.Color.Yellow
        Me.Item31.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item31.Location = New System.Drawing.Point(288, 420)
        Me.Item31.Name = "n31"
        Me.Item31.Size = New System.Drawing.Size(75, 15)
        Me.Item31.TabIndex = 254
        Me.Item31.Text = "実戦当り確率"
        Me.Item31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Item32
        '
        Me.Item32.AutoSize = True
        Me.Item32.BackColor = System.Drawing.Color.Yellow
        Me.Item32.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item32.Location = New System.Drawing.Point(431, 420)
        Me.Item32.Name = "n32"
        Me.Item32.Size = New System.Drawing.Size(67, 15)
        Me.Item32.TabIndex = 255
        Me.Item32.Text = "ラウンド分布"
        Me.Item32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'waku3
        '
        Me.waku3.BackColor = System.Drawing.Color.Yellow
        Me.waku3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.waku3.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.waku3.Location = New System.Drawing.Point(249, 390)
        Me.waku3.Name = "waku3"
        Me.waku3.Size = New System.Drawing.Size(309, 150)
        Me.waku3.TabIndex = 256
        Me.waku3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Item33
        '
        Me.Item33.AutoSize = True
        Me.Item33.BackColor = System.Drawing.Color.Yellow
        Me.Item33.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Item33.ForeColor = System.Drawing.Color.Red
        Me.Item33.Location = New System.Drawing.Point(354, 395)
        Me.Item33.Name = "n33"
        Me.Item33.Size = New System.Drawing.Size(88, 25)
        Me.Item33.TabIndex = 257
        Me.Item33.Text = "検証結果"
        Me.Item33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartLabel
        '
        Me.StartLabel.BackColor = System.Drawing.Color.Red
        Me.StartLabel.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.StartLabel.Location = New System.Drawing.Point(432, 44)
        Me.StartLabel.Name = "sta"
        Me.StartLabel.Size = New System.Drawing.Size(66, 29)
        Me.StartLabel.TabIndex = 259
        Me.StartLabel.Text = "start"
        Me.StartLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReadMeLabel
        '
        Me.ReadMeLabel.BackColor = System.Drawing.Color.Cyan
        Me.ReadMeLabel.Font = New System.Drawing.Font("Yu Gothic UI", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point)
        Me.ReadMeLabel.Location = New System.Drawing.Point(533, 10)
        Me.ReadMeLabel.Name = "oyomi"
        Me.ReadMeLabel.Size = New System.Drawing.Size(115, 24)
        Me.ReadMeLabel.TabIndex = 261
        Me.ReadMeLabel.Text = "お読みください"
        Me.ReadMeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox1.Font = New System.Drawing.Font("Yu Gothic UI Semibold", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point)
        Me.TextBox1.ForeColor = System.Drawing.Color.Navy
        Me.TextBox1.Location = New System.Drawing.Point(29, 461)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(212, 27)
        Me.TextBox1.TabIndex = 262
        Me.TextBox1.Text = "http://author-site.example"
        Me.TextBox1.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Yu Gothic UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point)
        Me.LinkLabel2.Location = New System.Drawing.Point(669, 13)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(197, 20)
        Me.LinkLabel2.TabIndex = 263
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://author-site.example"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(982, 551)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ReadMeLabel)
        Me.Controls.Add(Me.StartLabel)
        Me.Controls.Add(Me.Item33)
        Me.Controls.Add(Me.Item32)
        Me.Controls.Add(Me.Item31)
        Me.Controls.Add(Me.Item30)
        Me.Controls.Add(Me.Item29)
        Me.Controls.Add(Me.Item28)
        Me.Controls.Add(Me.Item27)
        Me.Controls.Add(Me.Item26)
        Me.Controls.Add(Me.data10)
        Me.Controls.Add(Me.data9)
        Me.Controls.Add(Me.data8)
        Me.Controls.Add(Me.data7)
        Me.Controls.Add(Me.data6)
        Me.Controls.Add(Me.data5)
        Me.Controls.Add(Me.data4)
        Me.Controls.Add(Me.Item25)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Item24)
        Me.Controls.Add(Me.Item23)
        Me.Controls.Add(Me.Item22)
        Me.Controls.Add(Me.Item21)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Item16)
        Me.Controls.Add(Me.Item12)
        Me.Controls.Add(Me.Item11)
        Me.Controls.Add(Me.Item10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Item18)
        Me.Controls.Add(Me.Item17)
        Me.Controls.Add(Me.Item20)
        Me.Controls.Add(Me.Item19)
        Me.Controls.Add(Me.Item13)
        Me.Controls.Add(Me.Item15)
        Me.Controls.Add(Me.Item14)
        Me.Controls.Add(Me.JiOddsLabel)
        Me.Controls.Add(Me.OddsLabel)
        Me.Controls.Add(Me.StOddsLabel)
        Me.Controls.Add(Me.ResultLabel60)
        Me.Controls.Add(Me.ResultLabel59)
        Me.Controls.Add(Me.ResultLabel58)
        Me.Controls.Add(Me.ResultLabel57)
        Me.Controls.Add(Me.ResultLabel56)
        Me.Controls.Add(Me.ResultLabel55)
        Me.Controls.Add(Me.ResultLabel54)
        Me.Controls.Add(Me.ResultLabel53)
        Me.Controls.Add(Me.CellR52)
        Me.Controls.Add(Me.CellR51)
        Me.Controls.Add(Me.CellR50)
        Me.Controls.Add(Me.CellR49)
        Me.Controls.Add(Me.CellR48)
        Me.Controls.Add(Me.CellR47)
        Me.Controls.Add(Me.CellR46)
        Me.Controls.Add(Me.CellR45)
        Me.Controls.Add(Me.CellK60)
        Me.Controls.Add(Me.CellK59)
        Me.Controls.Add(Me.CellK58)
        Me.Controls.Add(Me.CellK57)
        Me.Controls.Add(Me.CellB60)
        Me.Controls.Add(Me.CellB59)
        Me.Controls.Add(Me.CellB58)
        Me.Controls.Add(Me.CellB57)
        Me.Controls.Add(Me.CellK56)
        Me.Controls.Add(Me.CellK55)
        Me.Controls.Add(Me.CellK54)
        Me.Controls.Add(Me.CellK53)
        Me.Controls.Add(Me.CellK52)
        Me.Controls.Add(Me.CellK51)
        Me.Controls.Add(Me.CellK50)
        Me.Controls.Add(Me.CellK49)
        Me.Controls.Add(Me.CellK48)
        Me.Controls.Add(Me.CellK47)
        Me.Controls.Add(Me.CellK46)
        Me.Controls.Add(Me.CellK45)
        Me.Controls.Add(Me.CellB56)
        Me.Controls.Add(Me.CellB55)
        Me.Controls.Add(Me.CellB54)
        Me.Controls.Add(Me.CellB53)
        Me.Controls.Add(Me.CellB52)
        Me.Controls.Add(Me.CellB51)
        Me.Controls.Add(Me.CellB50)
        Me.Controls.Add(Me.CellB49)
        Me.Controls.Add(Me.CellB48)
        Me.Controls.Add(Me.CellB47)
        Me.Controls.Add(Me.CellB46)
        Me.Controls.Add(Me.CellB45)
        Me.Controls.Add(Me.CellR44)
        Me.Controls.Add(Me.CellK44)
        Me.Controls.Add(Me.CellR43)
        Me.Controls.Add(Me.CellK43)
        Me.Controls.Add(Me.CellR42)
        Me.Controls.Add(Me.CellK42)
        Me.Controls.Add(Me.CellR41)
        Me.Controls.Add(Me.CellB44)
        Me.Controls.Add(Me.CellB43)
        Me.Controls.Add(Me.CellB42)
        Me.Controls.Add(Me.CellB41)
        Me.Controls.Add(Me.CellK41)
        Me.Controls.Add(Me.ResultLabel40)
        Me.Controls.Add(Me.ResultLabel39)
        Me.Controls.Add(Me.ResultLabel38)
        Me.Controls.Add(Me.ResultLabel37)
        Me.Controls.Add(Me.ResultLabel36)
        Me.Controls.Add(Me.ResultLabel35)
        Me.Controls.Add(Me.ResultLabel34)
        Me.Controls.Add(Me.ResultLabel33)
        Me.Controls.Add(Me.ResultLabel32)
        Me.Controls.Add(Me.ResultLabel31)
        Me.Controls.Add(Me.ResultLabel30)
        Me.Controls.Add(Me.ResultLabel29)
        Me.Controls.Add(Me.ResultLabel28)
        Me.Controls.Add(Me.ResultLabel27)
        Me.Controls.Add(Me.ResultLabel26)
        Me.Controls.Add(Me.ResultLabel25)
        Me.Controls.Add(Me.KeyLabel40)
        Me.Controls.Add(Me.KeyLabel39)
        Me.Controls.Add(Me.KeyLabel38)
        Me.Controls.Add(Me.KeyLabel37)
        Me.Controls.Add(Me.ValueLabel40)
        Me.Controls.Add(Me.ValueLabel39)
        Me.Controls.Add(Me.ValueLabel38)
        Me.Controls.Add(Me.ValueLabel37)
        Me.Controls.Add(Me.KeyLabel36)
        Me.Controls.Add(Me.KeyLabel35)
        Me.Controls.Add(Me.KeyLabel34)
        Me.Controls.Add(Me.KeyLabel33)
        Me.Controls.Add(Me.KeyLabel32)
        Me.Controls.Add(Me.KeyLabel31)
        Me.Controls.Add(Me.KeyLabel30)
        Me.Controls.Add(Me.KeyLabel29)
        Me.Controls.Add(Me.KeyLabel28)
        Me.Controls.Add(Me.KeyLabel27)
        Me.Controls.Add(Me.KeyLabel26)
        Me.Controls.Add(Me.KeyLabel25)
        Me.Controls.Add(Me.ValueLabel36)
        Me.Controls.Add(Me.ValueLabel35)
        Me.Controls.Add(Me.ValueLabel34)
        Me.Controls.Add(Me.ValueLabel33)
        Me.Controls.Add(Me.ValueLabel32)
        Me.Controls.Add(Me.ValueLabel31)
        Me.Controls.Add(Me.ValueLabel30)
        Me.Controls.Add(Me.ValueLabel29)
        Me.Controls.Add(Me.ValueLabel28)
        Me.Controls.Add(Me.ValueLabel27)
        Me.Controls.Add(Me.ValueLabel26)
        Me.Controls.Add(Me.ValueLabel25)
        Me.Controls.Add(Me.ResultLabel24)
        Me.Controls.Add(Me.KeyLabel24)
        Me.Controls.Add(Me.ResultLabel23)
        Me.Controls.Add(Me.KeyLabel23)
        Me.Controls.Add(Me.ResultLabel22)
        Me.Controls.Add(Me.KeyLabel22)
        Me.Controls.Add(Me.ResultLabel21)
        Me.Controls.Add(Me.ValueLabel24)
        Me.Controls.Add(Me.ValueLabel23)
        Me.Controls.Add(Me.ValueLabel22)
        Me.Controls.Add(Me.ValueLabel21)
        Me.Controls.Add(Me.KeyLabel21)
        Me.Controls.Add(Me.ResultLabel20)
        Me.Controls.Add(Me.ResultLabel19)
        Me.Controls.Add(Me.ResultLabel18)
        Me.Controls.Add(Me.ResultLabel17)
        Me.Controls.Add(Me.ResultLabel16)
        Me.Controls.Add(Me.ResultLabel15)
        Me.Controls.Add(Me.ResultLabel14)
        Me.Controls.Add(Me.ResultLabel13)
        Me.Controls.Add(Me.ResultLabel12)
        Me.Controls.Add(Me.ResultLabel11)
        Me.Controls.Add(Me.ResultLabel10)
        Me.Controls.Add(Me.ResultLabel9)
        Me.Controls.Add(Me.ResultLabel8)
        Me.Controls.Add(Me.ResultLabel7)
        Me.Controls.Add(Me.ResultLabel6)
        Me.Controls.Add(Me.ResultLabel5)
        Me.Controls.Add(Me.KeyLabel20)
        Me.Controls.Add(Me.KeyLabel19)
        Me.Controls.Add(Me.KeyLabel18)
        Me.Controls.Add(Me.KeyLabel17)
        Me.Controls.Add(Me.BoxLabel20)
        Me.Controls.Add(Me.BoxLabel19)
        Me.Controls.Add(Me.BoxLabel18)
        Me.Controls.Add(Me.BoxLabel17)
        Me.Controls.Add(Me.KeyLabel16)
        Me.Controls.Add(Me.KeyLabel15)
        Me.Controls.Add(Me.KeyLabel14)
        Me.Controls.Add(Me.KeyLabel13)
        Me.Controls.Add(Me.KeyLabel12)
        Me.Controls.Add(Me.KeyLabel11)
        Me.Controls.Add(Me.KeyLabel10)
        Me.Controls.Add(Me.KeyLabel9)
        Me.Controls.Add(Me.KeyLabel8)
        Me.Controls.Add(Me.KeyLabel7)
        Me.Controls.Add(Me.KeyLabel6)
        Me.Controls.Add(Me.KeyLabel5)
        Me.Controls.Add(Me.BoxLabel16)
        Me.Controls.Add(Me.BoxLabel15)
        Me.Controls.Add(Me.BoxLabel14)
        Me.Controls.Add(Me.BoxLabel13)
        Me.Controls.Add(Me.BoxLabel12)
        Me.Controls.Add(Me.BoxLabel11)
        Me.Controls.Add(Me.BoxLabel10)
        Me.Controls.Add(Me.BoxLabel9)
        Me.Controls.Add(Me.HitLogCount)
        Me.Controls.Add(Me.BoxLabel8)
        Me.Controls.Add(Me.BoxLabel7)
        Me.Controls.Add(Me.BoxLabel6)
        Me.Controls.Add(Me.BoxLabel5)
        Me.Controls.Add(Me.RowLabel4)
        Me.Controls.Add(Me.KeyLabel4)
        Me.Controls.Add(Me.RowLabel3)
        Me.Controls.Add(Me.KeyLabel3)
        Me.Controls.Add(Me.RowLabel2)
        Me.Controls.Add(Me.KeyLabel2)
        Me.Controls.Add(Me.RowLabel1)
        Me.Controls.Add(Me.BoxLabel4)
        Me.Controls.Add(Me.BoxLabel3)
        Me.Controls.Add(Me.BoxLabel2)
        Me.Controls.Add(Me.BoxLabel1)
        Me.Controls.Add(Me.KeyLabel1)
        Me.Controls.Add(Me.Item9)
        Me.Controls.Add(Me.Item8)
        Me.Controls.Add(Me.Item7)
        Me.Controls.Add(Me.Item6)
        Me.Controls.Add(Me.Item5)
        Me.Controls.Add(Me.Item4)
        Me.Controls.Add(Me.Item3)
        Me.Controls.Add(Me.Item2)
        Me.Controls.Add(Me.Item1)
        Me.Controls.Add(Me.FourHitCount)
        Me.Controls.Add(Me.SixHitCount)
        Me.Controls.Add(Me.MaxHitCount)
        Me.Controls.Add(Me.JiHitCount)
        Me.Controls.Add(Me.StHitCount)
        Me.Controls.Add(Me.MainHitCount)
        Me.Controls.Add(Me.data3)
        Me.Controls.Add(Me.data2)
        Me.Controls.Add(Me.data1)
        Me.Controls.Add(Me.atari3)
        Me.Controls.Add(Me.atari2)
        Me.Controls.Add(Me.RangeCombo)
        Me.Controls.Add(Me.BetCombo)
        Me.Controls.Add(Me.jideme)
        Me.Controls.Add(Me.JiRollCount)
        Me.Controls.Add(Me.stdeme)
        Me.Controls.Add(Me.StRollCount)
        Me.Controls.Add(Me.RollCount)
        Me.Controls.Add(Me.ResultLabel)
        Me.Controls.Add(Me.waku1)
        Me.Controls.Add(Me.waku2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.waku3)
        Me.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "umi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "umi"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
