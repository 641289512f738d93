Partial Class GangSampleForm
    Inherits System.Windows.Forms.Form

    '********************************************************************************************************
    '***** Do not modify contents of InitializeComponent method by code editor. Use form design view (*. **)
    '********************************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Me.NGLabel84.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel84.TabIndex = 331
        Me.NGLabel84.Text = "●"
        Me.NGLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel84.Visible = False
        '
        'OKLabel84
        '
        Me.OKLabel84.AutoSize = True
        Me.OKLabel84.Enabled = False
        Me.OKLabel84.ForeColor = System.Drawing.Color.White
        Me.OKLabel84.Location = New System.Drawing.Point(372, 792)
        Me.OKLabel84.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel84.Name = "OKLabel84"
        Me.OKLabel84.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel84.TabIndex = 332
        Me.OKLabel84.Text = "●"
        Me.OKLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel84.Visible = False
        '
        'ErrLabel84
        '
        Me.ErrLabel84.AutoSize = True
        Me.ErrLabel84.Enabled = False
        Me.ErrLabel84.ForeColor = System.Drawing.Color.White
        Me.ErrLabel84.Location = New System.Drawing.Point(395, 792)
        Me.ErrLabel84.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel84.Name = "ErrLabel84"
        Me.ErrLabel84.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel84.TabIndex = 333
        Me.ErrLabel84.Text = "●"
        Me.ErrLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel84.Visible = False
        '
        'RxTextBox84
        '
        Me.RxTextBox84.Enabled = False
        Me.RxTextBox84.Location = New System.Drawing.Point(224, 790)
        Me.RxTextBox84.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox84.Name = "RxTextBox84"
        Me.RxTextBox84.ReadOnly = True
        Me.RxTextBox84.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox84.TabIndex = 329
        Me.RxTextBox84.Visible = False
        '
        'TxTextBox84
        '
        Me.TxTextBox84.Enabled = False
        Me.TxTextBox84.Location = New System.Drawing.Point(152, 790)
        Me.TxTextBox84.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox84.Name = "TxTextBox84"
        Me.TxTextBox84.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox84.TabIndex = 328
        Me.TxTextBox84.Visible = False
        '
        'BoxLabel84
        '
        Me.BoxLabel84.AutoSize = True
        Me.BoxLabel84.Enabled = False
        Me.BoxLabel84.Location = New System.Drawing.Point(21, 793)
        Me.BoxLabel84.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel84.Name = "BoxLabel84"
        Me.BoxLabel84.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel84.TabIndex = 324
        Me.BoxLabel84.Text = "4"
        Me.BoxLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel84.Visible = False
        '
        'PortLabel84
        '
        Me.PortLabel84.AutoSize = True
        Me.PortLabel84.Enabled = False
        Me.PortLabel84.Location = New System.Drawing.Point(53, 793)
        Me.PortLabel84.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel84.Name = "PortLabel84"
        Me.PortLabel84.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel84.TabIndex = 325
        Me.PortLabel84.Text = "8"
        Me.PortLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel84.Visible = False
        '
        'UseCheckBox84
        '
        Me.UseCheckBox84.AutoSize = True
        Me.UseCheckBox84.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox84.Enabled = False
        Me.UseCheckBox84.Location = New System.Drawing.Point(85, 793)
        Me.UseCheckBox84.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox84.Name = "UseCheckBox84"
        Me.UseCheckBox84.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox84.TabIndex = 326
        Me.UseCheckBox84.UseVisualStyleBackColor = True
        Me.UseCheckBox84.Visible = False
        '
        'PageNumericUpDown84
        '
        Me.PageNumericUpDown84.Enabled = False
        Me.PageNumericUpDown84.Location = New System.Drawing.Point(115, 791)
        Me.PageNumericUpDown84.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown84.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown84.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown84.Name = "PageNumericUpDown84"
        Me.PageNumericUpDown84.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown84.TabIndex = 327
        Me.PageNumericUpDown84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown84.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown84.Visible = False
        '
        'BusyLabel83
        '
        Me.BusyLabel83.AutoSize = True
        Me.BusyLabel83.Enabled = False
        Me.BusyLabel83.ForeColor = System.Drawing.Color.White
        Me.BusyLabel83.Location = New System.Drawing.Point(325, 770)
        Me.BusyLabel83.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel83.Name = "BusyLabel83"
        Me.BusyLabel83.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel83.TabIndex = 320
        Me.BusyLabel83.Text = "●"
        Me.BusyLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel83.Visible = False
        '
        'NGLabel83
        '
        Me.NGLabel83.AutoSize = True
        Me.NGLabel83.Enabled = False
        Me.NGLabel83.ForeColor = System.Drawing.Color.White
        Me.NGLabel83.Location = New System.Drawing.Point(348, 770)
        Me.NGLabel83.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel83.Name = "NGLabel83"
        Me.NGLabel83.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel83.TabIndex = 321
        Me.NGLabel83.Text = "●"
        Me.NGLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel83.Visible = False
        '
        'OKLabel83
        '
        Me.OKLabel83.AutoSize = True
        Me.OKLabel83.Enabled = False
        Me.OKLabel83.ForeColor = System.Drawing.Color.White
        Me.OKLabel83.Location = New System.Drawing.Point(372, 770)
        Me.OKLabel83.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel83.Name = "OKLabel83"
        Me.OKLabel83.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel83.TabIndex = 322
        Me.OKLabel83.Text = "●"
        Me.OKLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel83.Visible = False
        '
        'ErrLabel83
        '
        Me.ErrLabel83.AutoSize = True
        Me.ErrLabel83.Enabled = False
        Me.ErrLabel83.ForeColor = System.Drawing.Color.White
        Me.ErrLabel83.Location = New System.Drawing.Point(395, 770)
        Me.ErrLabel83.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel83.Name = "ErrLabel83"
        Me.ErrLabel83.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel83.TabIndex = 323
        Me.ErrLabel83.Text = "●"
        Me.ErrLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel83.Visible = False
        '
        'RxTextBox83
        '
        Me.RxTextBox83.Enabled = False
        Me.RxTextBox83.Location = New System.Drawing.Point(224, 768)
        Me.RxTextBox83.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox83.Name = "RxTextBox83"
        Me.RxTextBox83.ReadOnly = True
        Me.RxTextBox83.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox83.TabIndex = 319
        Me.RxTextBox83.Visible = False
        '
        'TxTextBox83
        '
        Me.TxTextBox83.Enabled = False
        Me.TxTextBox83.Location = New System.Drawing.Point(152, 768)
        Me.TxTextBox83.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox83.Name = "TxTextBox83"
        Me.TxTextBox83.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox83.TabIndex = 318
        Me.TxTextBox83.Visible = False
        '
        'BoxLabel83
        '
        Me.BoxLabel83.AutoSize = True
        Me.BoxLabel83.Enabled = False
        Me.BoxLabel83.Location = New System.Drawing.Point(21, 770)
        Me.BoxLabel83.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel83.Name = "BoxLabel83"
        Me.BoxLabel83.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel83.TabIndex = 314
        Me.BoxLabel83.Text = "4"
        Me.BoxLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel83.Visible = False
        '
        'PortLabel83
        '
        Me.PortLabel83.AutoSize = True
        Me.PortLabel83.Enabled = False
        Me.PortLabel83.Location = New System.Drawing.Point(53, 770)
        Me.PortLabel83.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel83.Name = "PortLabel83"
        Me.PortLabel83.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel83.TabIndex = 315
        Me.PortLabel83.Text = "7"
        Me.PortLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel83.Visible = False
        '
        'UseCheckBox83
        '
        Me.UseCheckBox83.AutoSize = True
        Me.UseCheckBox83.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox83.Enabled = False
        Me.UseCheckBox83.Location = New System.Drawing.Point(85, 770)
        Me.UseCheckBox83.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox83.Name = "UseCheckBox83"
        Me.UseCheckBox83.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox83.TabIndex = 316
        Me.UseCheckBox83.UseVisualStyleBackColor = True
        Me.UseCheckBox83.Visible = False
        '
        'PageNumericUpDown83
        '
        Me.PageNumericUpDown83.Enabled = False
        Me.PageNumericUpDown83.Location = New System.Drawing.Point(115, 768)
        Me.PageNumericUpDown83.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown83.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown83.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown83.Name = "PageNumericUpDown83"
        Me.PageNumericUpDown83.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown83.TabIndex = 317
        Me.PageNumericUpDown83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown83.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown83.Visible = False
        '
        'BusyLabel82
        '
        Me.BusyLabel82.AutoSize = True
        Me.BusyLabel82.Enabled = False
        Me.BusyLabel82.ForeColor = System.Drawing.Color.White
        Me.BusyLabel82.Location = New System.Drawing.Point(325, 747)
        Me.BusyLabel82.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel82.Name = "BusyLabel82"
        Me.BusyLabel82.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel82.TabIndex = 310
        Me.BusyLabel82.Text = "●"
        Me.BusyLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel82.Visible = False
        '
        'NGLabel82
        '
        Me.NGLabel82.AutoSize = True
        Me.NGLabel82.Enabled = False
        Me.NGLabel82.ForeColor = System.Drawing.Color.White
        Me.NGLabel82.Location = New System.Drawing.Point(348, 747)
        Me.NGLabel82.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel82.Name = "NGLabel82"
        Me.NGLabel82.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel82.TabIndex = 311
        Me.NGLabel82.Text = "●"
        Me.NGLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel82.Visible = False
        '
        'OKLabel82
        '
        Me.OKLabel82.AutoSize = True
        Me.OKLabel82.Enabled = False
        Me.OKLabel82.ForeColor = System.Drawing.Color.White
        Me.OKLabel82.Location = New System.Drawing.Point(372, 747)
        Me.OKLabel82.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel82.Name = "OKLabel82"
        Me.OKLabel82.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel82.TabIndex = 312
        Me.OKLabel82.Text = "●"
        Me.OKLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel82.Visible = False
        '
        'ErrLabel82
        '
        Me.ErrLabel82.AutoSize = True
        Me.ErrLabel82.Enabled = False
        Me.ErrLabel82.ForeColor = System.Drawing.Color.White
        Me.ErrLabel82.Location = New System.Drawing.Point(395, 747)
        Me.ErrLabel82.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel82.Name = "ErrLabel82"
        Me.ErrLabel82.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel82.TabIndex = 313
        Me.ErrLabel82.Text = "●"
        Me.ErrLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel82.Visible = False
        '
        'RxTextBox82
        '
        Me.RxTextBox82.Enabled = False
        Me.RxTextBox82.Location = New System.Drawing.Point(224, 746)
        Me.RxTextBox82.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox82.Name = "RxTextBox82"
        Me.RxTextBox82.ReadOnly = True
        Me.RxTextBox82.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox82.TabIndex = 309
        Me.RxTextBox82.Visible = False
        '
        'TxTextBox82
        '
        Me.TxTextBox82.Enabled = False
        Me.TxTextBox82.Location = New System.Drawing.Point(152, 746)
        Me.TxTextBox82.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox82.Name = "TxTextBox82"
        Me.TxTextBox82.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox82.TabIndex = 308
        Me.TxTextBox82.Visible = False
        '
        'BoxLabel82
        '
        Me.BoxLabel82.AutoSize = True
        Me.BoxLabel82.Enabled = False
        Me.BoxLabel82.Location = New System.Drawing.Point(21, 748)
        Me.BoxLabel82.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel82.Name = "BoxLabel82"
        Me.BoxLabel82.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel82.TabIndex = 304
        Me.BoxLabel82.Text = "4"
        Me.BoxLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel82.Visible = False
        '
        'PortLabel82
        '
        Me.PortLabel82.AutoSize = True
        Me.PortLabel82.Enabled = False
        Me.PortLabel82.Location = New System.Drawing.Point(53, 748)
        Me.PortLabel82.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel82.Name = "PortLabel82"
        Me.PortLabel82.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel82.TabIndex = 305
        Me.PortLabel82.Text = "6"
        Me.PortLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel82.Visible = False
        '
        'UseCheckBox82
        '
        Me.UseCheckBox82.AutoSize = True
        Me.UseCheckBox82.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox82.Enabled = False
        Me.UseCheckBox82.Location = New System.Drawing.Point(85, 748)
        Me.UseCheckBox82.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox82.Name = "UseCheckBox82"
        Me.UseCheckBox82.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox82.TabIndex = 306
        Me.UseCheckBox82.UseVisualStyleBackColor = True
        Me.UseCheckBox82.Visible = False
        '
        'PageNumericUpDown82
        '
        Me.PageNumericUpDown82.Enabled = False
        Me.PageNumericUpDown82.Location = New System.Drawing.Point(115, 746)
        Me.PageNumericUpDown82.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown82.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown82.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown82.Name = "PageNumericUpDown82"
        Me.PageNumericUpDown82.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown82.TabIndex = 307
        Me.PageNumericUpDown82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown82.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown82.Visible = False
        '
        'BusyLabel81
        '
        Me.BusyLabel81.AutoSize = True
        Me.BusyLabel81.Enabled = False
        Me.BusyLabel81.ForeColor = System.Drawing.Color.White
        Me.BusyLabel81.Location = New System.Drawing.Point(325, 724)
        Me.BusyLabel81.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel81.Name = "BusyLabel81"
        Me.BusyLabel81.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel81.TabIndex = 300
        Me.BusyLabel81.Text = "●"
        Me.BusyLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel81.Visible = False
        '
        'NGLabel81
        '
        Me.NGLabel81.AutoSize = True
        Me.NGLabel81.Enabled = False
        Me.NGLabel81.ForeColor = System.Drawing.Color.White
        Me.NGLabel81.Location = New System.Drawing.Point(348, 724)
        Me.NGLabel81.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel81.Name = "NGLabel81"
        Me.NGLabel81.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel81.TabIndex = 301
        Me.NGLabel81.Text = "●"
        Me.NGLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel81.Visible = False
        '
        'OKLabel81
        '
        Me.OKLabel81.AutoSize = True
        Me.OKLabel81.Enabled = False
        Me.OKLabel81.ForeColor = System.Drawing.Color.White
        Me.OKLabel81.Location = New System.Drawing.Point(372, 724)
        Me.OKLabel81.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel81.Name = "OKLabel81"
        Me.OKLabel81.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel81.TabIndex = 302
        Me.OKLabel81.Text = "●"
        Me.OKLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel81.Visible = False
        '
        'ErrLabel81
        '
        Me.ErrLabel81.AutoSize = True
        Me.ErrLabel81.Enabled = False
        Me.ErrLabel81.ForeColor = System.Drawing.Color.White
        Me.ErrLabel81.Location = New System.Drawing.Point(395, 724)
        Me.ErrLabel81.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel81.Name = "ErrLabel81"
        Me.ErrLabel81.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel81.TabIndex = 303
        Me.ErrLabel81.Text = "●"
        Me.ErrLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel81.Visible = False
        '
        'RxTextBox81
        '
        Me.RxTextBox81.Enabled = False
        Me.RxTextBox81.Location = New System.Drawing.Point(224, 723)
        Me.RxTextBox81.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox81.Name = "RxTextBox81"
        Me.RxTextBox81.ReadOnly = True
        Me.RxTextBox81.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox81.TabIndex = 299
        Me.RxTextBox81.Visible = False
        '
        'TxTextBox81
        '
        Me.TxTextBox81.Enabled = False
        Me.TxTextBox81.Location = New System.Drawing.Point(152, 723)
        Me.TxTextBox81.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox81.Name = "TxTextBox81"
        Me.TxTextBox81.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox81.TabIndex = 298
        Me.TxTextBox81.Visible = False
        '
        'BoxLabel81
        '
        Me.BoxLabel81.AutoSize = True
        Me.BoxLabel81.Enabled = False
        Me.BoxLabel81.Location = New System.Drawing.Point(21, 726)
        Me.BoxLabel81.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel81.Name = "BoxLabel81"
        Me.BoxLabel81.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel81.TabIndex = 294
        Me.BoxLabel81.Text = "4"
        Me.BoxLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel81.Visible = False
        '
        'PortLabel81
        '
        Me.PortLabel81.AutoSize = True
        Me.PortLabel81.Enabled = False
        Me.PortLabel81.Location = New System.Drawing.Point(53, 726)
        Me.PortLabel81.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel81.Name = "PortLabel81"
        Me.PortLabel81.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel81.TabIndex = 295
        Me.PortLabel81.Text = "5"
        Me.PortLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel81.Visible = False
        '
        'UseCheckBox81
        '
        Me.UseCheckBox81.AutoSize = True
        Me.UseCheckBox81.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox81.Enabled = False
        Me.UseCheckBox81.Location = New System.Drawing.Point(85, 726)
        Me.UseCheckBox81.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox81.Name = "UseCheckBox81"
        Me.UseCheckBox81.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox81.TabIndex = 296
        Me.UseCheckBox81.UseVisualStyleBackColor = True
        Me.UseCheckBox81.Visible = False
        '
        'PageNumericUpDown81
        '
        Me.PageNumericUpDown81.Enabled = False
        Me.PageNumericUpDown81.Location = New System.Drawing.Point(115, 724)
        Me.PageNumericUpDown81.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown81.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown81.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown81.Name = "PageNumericUpDown81"
        Me.PageNumericUpDown81.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown81.TabIndex = 297
        Me.PageNumericUpDown81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown81.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown81.Visible = False
        '
        'BusyLabel74
        '
        Me.BusyLabel74.AutoSize = True
        Me.BusyLabel74.Enabled = False
        Me.BusyLabel74.ForeColor = System.Drawing.Color.White
        Me.BusyLabel74.Location = New System.Drawing.Point(325, 697)
        Me.BusyLabel74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel74.Name = "BusyLabel74"
        Me.BusyLabel74.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel74.TabIndex = 290
        Me.BusyLabel74.Text = "●"
        Me.BusyLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel74.Visible = False
        '
        'NGLabel74
        '
        Me.NGLabel74.AutoSize = True
        Me.NGLabel74.Enabled = False
        Me.NGLabel74.ForeColor = System.Drawing.Color.White
        Me.NGLabel74.Location = New System.Drawing.Point(348, 697)
        Me.NGLabel74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel74.Name = "NGLabel74"
        Me.NGLabel74.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel74.TabIndex = 291
        Me.NGLabel74.Text = "●"
        Me.NGLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel74.Visible = False
        '
        'OKLabel74
        '
        Me.OKLabel74.AutoSize = True
        Me.OKLabel74.Enabled = False
        Me.OKLabel74.ForeColor = System.Drawing.Color.White
        Me.OKLabel74.Location = New System.Drawing.Point(372, 697)
        Me.OKLabel74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel74.Name = "OKLabel74"
        Me.OKLabel74.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel74.TabIndex = 292
        Me.OKLabel74.Text = "●"
        Me.OKLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel74.Visible = False
        '
        'ErrLabel74
        '
        Me.ErrLabel74.AutoSize = True
        Me.ErrLabel74.Enabled = False
        Me.ErrLabel74.ForeColor = System.Drawing.Color.White
        Me.ErrLabel74.Location = New System.Drawing.Point(395, 697)
        Me.ErrLabel74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel74.Name = "ErrLabel74"
        Me.ErrLabel74.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel74.TabIndex = 293
        Me.ErrLabel74.Text = "●"
        Me.ErrLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel74.Visible = False
        '
        'RxTextBox74
        '
        Me.RxTextBox74.Enabled = False
        Me.RxTextBox74.Location = New System.Drawing.Point(224, 696)
        Me.RxTextBox74.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox74.Name = "RxTextBox74"
        Me.RxTextBox74.ReadOnly = True
        Me.RxTextBox74.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox74.TabIndex = 289
        Me.RxTextBox74.Visible = False
        '
        'TxTextBox74
        '
        Me.TxTextBox74.Enabled = False
        Me.TxTextBox74.Location = New System.Drawing.Point(152, 696)
        Me.TxTextBox74.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox74.Name = "TxTextBox74"
        Me.TxTextBox74.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox74.TabIndex = 288
        Me.TxTextBox74.Visible = False
        '
        'BoxLabel74
        '
        Me.BoxLabel74.AutoSize = True
        Me.BoxLabel74.Enabled = False
        Me.BoxLabel74.Location = New System.Drawing.Point(21, 698)
        Me.BoxLabel74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel74.Name = "BoxLabel74"
        Me.BoxLabel74.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel74.TabIndex = 284
        Me.BoxLabel74.Text = "4"
        Me.BoxLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel74.Visible = False
        '
        'PortLabel74
        '
        Me.PortLabel74.AutoSize = True
        Me.PortLabel74.Enabled = False
        Me.PortLabel74.Location = New System.Drawing.Point(53, 698)
        Me.PortLabel74.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel74.Name = "PortLabel74"
        Me.PortLabel74.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel74.TabIndex = 285
        Me.PortLabel74.Text = "4"
        Me.PortLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel74.Visible = False
        '
        'UseCheckBox74
        '
        Me.UseCheckBox74.AutoSize = True
        Me.UseCheckBox74.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox74.Enabled = False
        Me.UseCheckBox74.Location = New System.Drawing.Point(85, 698)
        Me.UseCheckBox74.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox74.Name = "UseCheckBox74"
        Me.UseCheckBox74.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox74.TabIndex = 286
        Me.UseCheckBox74.UseVisualStyleBackColor = True
        Me.UseCheckBox74.Visible = False
        '
        'PageNumericUpDown74
        '
        Me.PageNumericUpDown74.Enabled = False
        Me.PageNumericUpDown74.Location = New System.Drawing.Point(115, 696)
        Me.PageNumericUpDown74.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown74.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown74.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown74.Name = "PageNumericUpDown74"
        Me.PageNumericUpDown74.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown74.TabIndex = 287
        Me.PageNumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown74.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown74.Visible = False
        '
        'BusyLabel73
        '
        Me.BusyLabel73.AutoSize = True
        Me.BusyLabel73.Enabled = False
        Me.BusyLabel73.ForeColor = System.Drawing.Color.White
        Me.BusyLabel73.Location = New System.Drawing.Point(325, 674)
        Me.BusyLabel73.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel73.Name = "BusyLabel73"
        Me.BusyLabel73.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel73.TabIndex = 280
        Me.BusyLabel73.Text = "●"
        Me.BusyLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel73.Visible = False
        '
        'NGLabel73
        '
        Me.NGLabel73.AutoSize = True
        Me.NGLabel73.Enabled = False
        Me.NGLabel73.ForeColor = System.Drawing.Color.White
        Me.NGLabel73.Location = New System.Drawing.Point(348, 674)
        Me.NGLabel73.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel73.Name = "NGLabel73"
        Me.NGLabel73.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel73.TabIndex = 281
        Me.NGLabel73.Text = "●"
        Me.NGLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel73.Visible = False
        '
        'OKLabel73
        '
        Me.OKLabel73.AutoSize = True
        Me.OKLabel73.Enabled = False
        Me.OKLabel73.ForeColor = System.Drawing.Color.White
        Me.OKLabel73.Location = New System.Drawing.Point(372, 674)
        Me.OKLabel73.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel73.Name = "OKLabel73"
        Me.OKLabel73.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel73.TabIndex = 282
        Me.OKLabel73.Text = "●"
        Me.OKLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel73.Visible = False
        '
        'ErrLabel73
        '
        Me.ErrLabel73.AutoSize = True
        Me.ErrLabel73.Enabled = False
        Me.ErrLabel73.ForeColor = System.Drawing.Color.White
        Me.ErrLabel73.Location = New System.Drawing.Point(395, 674)
        Me.ErrLabel73.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel73.Name = "ErrLabel73"
        Me.ErrLabel73.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel73.TabIndex = 283
        Me.ErrLabel73.Text = "●"
        Me.ErrLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel73.Visible = False
        '
        'RxTextBox73
        '
        Me.RxTextBox73.Enabled = False
        Me.RxTextBox73.Location = New System.Drawing.Point(224, 673)
        Me.RxTextBox73.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox73.Name = "RxTextBox73"
        Me.RxTextBox73.ReadOnly = True
        Me.RxTextBox73.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox73.TabIndex = 279
        Me.RxTextBox73.Visible = False
        '
        'TxTextBox73
        '
        Me.TxTextBox73.Enabled = False
        Me.TxTextBox73.Location = New System.Drawing.Point(152, 673)
        Me.TxTextBox73.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox73.Name = "TxTextBox73"
        Me.TxTextBox73.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox73.TabIndex = 278
        Me.TxTextBox73.Visible = False
        '
        'BoxLabel73
        '
        Me.BoxLabel73.AutoSize = True
        Me.BoxLabel73.Enabled = False
        Me.BoxLabel73.Location = New System.Drawing.Point(21, 676)
        Me.BoxLabel73.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel73.Name = "BoxLabel73"
        Me.BoxLabel73.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel73.TabIndex = 274
        Me.BoxLabel73.Text = "4"
        Me.BoxLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel73.Visible = False
        '
        'UseCheckBox73
        '
        Me.UseCheckBox73.AutoSize = True
        Me.UseCheckBox73.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox73.Enabled = False
        Me.UseCheckBox73.Location = New System.Drawing.Point(85, 676)
        Me.UseCheckBox73.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox73.Name = "UseCheckBox73"
        Me.UseCheckBox73.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox73.TabIndex = 276
        Me.UseCheckBox73.UseVisualStyleBackColor = True
        Me.UseCheckBox73.Visible = False
        '
        'PageNumericUpDown73
        '
        Me.PageNumericUpDown73.Enabled = False
        Me.PageNumericUpDown73.Location = New System.Drawing.Point(115, 674)
        Me.PageNumericUpDown73.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown73.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown73.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown73.Name = "PageNumericUpDown73"
        Me.PageNumericUpDown73.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown73.TabIndex = 277
        Me.PageNumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown73.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown73.Visible = False
        '
        'BusyLabel72
        '
        Me.BusyLabel72.AutoSize = True
        Me.BusyLabel72.Enabled = False
        Me.BusyLabel72.ForeColor = System.Drawing.Color.White
        Me.BusyLabel72.Location = New System.Drawing.Point(325, 652)
        Me.BusyLabel72.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel72.Name = "BusyLabel72"
        Me.BusyLabel72.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel72.TabIndex = 270
        Me.BusyLabel72.Text = "●"
        Me.BusyLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel72.Visible = False
        '
        'NGLabel72
        '
        Me.NGLabel72.AutoSize = True
        Me.NGLabel72.Enabled = False
        Me.NGLabel72.ForeColor = System.Drawing.Color.White
        Me.NGLabel72.Location = New System.Drawing.Point(348, 652)
        Me.NGLabel72.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel72.Name = "NGLabel72"
        Me.NGLabel72.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel72.TabIndex = 271
        Me.NGLabel72.Text = "●"
        Me.NGLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel72.Visible = False
        '
        'OKLabel72
        '
        Me.OKLabel72.AutoSize = True
        Me.OKLabel72.Enabled = False
        Me.OKLabel72.ForeColor = System.Drawing.Color.White
        Me.OKLabel72.Location = New System.Drawing.Point(372, 652)
        Me.OKLabel72.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel72.Name = "OKLabel72"
        Me.OKLabel72.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel72.TabIndex = 272
        Me.OKLabel72.Text = "●"
        Me.OKLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel72.Visible = False
        '
        'ErrLabel72
        '
        Me.ErrLabel72.AutoSize = True
        Me.ErrLabel72.Enabled = False
        Me.ErrLabel72.ForeColor = System.Drawing.Color.White
        Me.ErrLabel72.Location = New System.Drawing.Point(395, 652)
        Me.ErrLabel72.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel72.Name = "ErrLabel72"
        Me.ErrLabel72.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel72.TabIndex = 273
        Me.ErrLabel72.Text = "●"
        Me.ErrLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel72.Visible = False
        '
        'RxTextBox72
        '
        Me.RxTextBox72.Enabled = False
        Me.RxTextBox72.Location = New System.Drawing.Point(224, 650)
        Me.RxTextBox72.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox72.Name = "RxTextBox72"
        Me.RxTextBox72.ReadOnly = True
        Me.RxTextBox72.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox72.TabIndex = 269
        Me.RxTextBox72.Visible = False
        '
        'TxTextBox72
        '
        Me.TxTextBox72.Enabled = False
        Me.TxTextBox72.Location = New System.Drawing.Point(152, 650)
        Me.TxTextBox72.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox72.Name = "TxTextBox72"
        Me.TxTextBox72.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox72.TabIndex = 268
        Me.TxTextBox72.Visible = False
        '
        'BoxLabel72
        '
        Me.BoxLabel72.AutoSize = True
        Me.BoxLabel72.Enabled = False
        Me.BoxLabel72.Location = New System.Drawing.Point(21, 653)
        Me.BoxLabel72.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel72.Name = "BoxLabel72"
        Me.BoxLabel72.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel72.TabIndex = 264
        Me.BoxLabel72.Text = "4"
        Me.BoxLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel72.Visible = False
        '
        'PortLabel72
        '
        Me.PortLabel72.AutoSize = True
        Me.PortLabel72.Enabled = False
        Me.PortLabel72.Location = New System.Drawing.Point(53, 653)
        Me.PortLabel72.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel72.Name = "PortLabel72"
        Me.PortLabel72.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel72.TabIndex = 265
        Me.PortLabel72.Text = "2"
        Me.PortLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel72.Visible = False
        '
        'UseCheckBox72
        '
        Me.UseCheckBox72.AutoSize = True
        Me.UseCheckBox72.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox72.Enabled = False
        Me.UseCheckBox72.Location = New System.Drawing.Point(85, 653)
        Me.UseCheckBox72.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox72.Name = "UseCheckBox72"
        Me.UseCheckBox72.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox72.TabIndex = 266
        Me.UseCheckBox72.UseVisualStyleBackColor = True
        Me.UseCheckBox72.Visible = False
        '
        'PageNumericUpDown72
        '
        Me.PageNumericUpDown72.Enabled = False
        Me.PageNumericUpDown72.Location = New System.Drawing.Point(115, 651)
        Me.PageNumericUpDown72.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown72.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown72.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown72.Name = "PageNumericUpDown72"
        Me.PageNumericUpDown72.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown72.TabIndex = 267
        Me.PageNumericUpDown72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown72.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown72.Visible = False
        '
        'BusyLabel71
        '
        Me.BusyLabel71.AutoSize = True
        Me.BusyLabel71.Enabled = False
        Me.BusyLabel71.ForeColor = System.Drawing.Color.White
        Me.BusyLabel71.Location = New System.Drawing.Point(325, 630)
        Me.BusyLabel71.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel71.Name = "BusyLabel71"
        Me.BusyLabel71.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel71.TabIndex = 260
        Me.BusyLabel71.Text = "●"
        Me.BusyLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel71.Visible = False
        '
        'NGLabel71
        '
        Me.NGLabel71.AutoSize = True
        Me.NGLabel71.Enabled = False
        Me.NGLabel71.ForeColor = System.Drawing.Color.White
        Me.NGLabel71.Location = New System.Drawing.Point(348, 630)
        Me.NGLabel71.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel71.Name = "NGLabel71"
        Me.NGLabel71.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel71.TabIndex = 261
        Me.NGLabel71.Text = "●"
        Me.NGLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel71.Visible = False
        '
        'OKLabel71
        '
        Me.OKLabel71.AutoSize = True
        Me.OKLabel71.Enabled = False
        Me.OKLabel71.ForeColor = System.Drawing.Color.White
        Me.OKLabel71.Location = New System.Drawing.Point(372, 630)
        Me.OKLabel71.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel71.Name = "OKLabel71"
        Me.OKLabel71.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel71.TabIndex = 262
        Me.OKLabel71.Text = "●"
        Me.OKLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel71.Visible = False
        '
        'ErrLabel71
        '
        Me.ErrLabel71.AutoSize = True
        Me.ErrLabel71.Enabled = False
        Me.ErrLabel71.ForeColor = System.Drawing.Color.White
        Me.ErrLabel71.Location = New System.Drawing.Point(395, 630)
        Me.ErrLabel71.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel71.Name = "ErrLabel71"
        Me.ErrLabel71.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel71.TabIndex = 263
        Me.ErrLabel71.Text = "●"
        Me.ErrLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel71.Visible = False
        '
        'RxTextBox71
        '
        Me.RxTextBox71.Enabled = False
        Me.RxTextBox71.Location = New System.Drawing.Point(224, 628)
        Me.RxTextBox71.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox71.Name = "RxTextBox71"
        Me.RxTextBox71.ReadOnly = True
        Me.RxTextBox71.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox71.TabIndex = 259
        Me.RxTextBox71.Visible = False
        '
        'TxTextBox71
        '
        Me.TxTextBox71.Enabled = False
        Me.TxTextBox71.Location = New System.Drawing.Point(152, 628)
        Me.TxTextBox71.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox71.Name = "TxTextBox71"
        Me.TxTextBox71.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox71.TabIndex = 258
        Me.TxTextBox71.Visible = False
        '
        'BoxLabel71
        '
        Me.BoxLabel71.AutoSize = True
        Me.BoxLabel71.Enabled = False
        Me.BoxLabel71.Location = New System.Drawing.Point(21, 630)
        Me.BoxLabel71.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel71.Name = "BoxLabel71"
        Me.BoxLabel71.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel71.TabIndex = 254
        Me.BoxLabel71.Text = "4"
        Me.BoxLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel71.Visible = False
        '
        'PortLabel71
        '
        Me.PortLabel71.AutoSize = True
        Me.PortLabel71.Enabled = False
        Me.PortLabel71.Location = New System.Drawing.Point(53, 630)
        Me.PortLabel71.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel71.Name = "PortLabel71"
        Me.PortLabel71.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel71.TabIndex = 255
        Me.PortLabel71.Text = "1"
        Me.PortLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel71.Visible = False
        '
        'UseCheckBox71
        '
        Me.UseCheckBox71.AutoSize = True
        Me.UseCheckBox71.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox71.Enabled = False
        Me.UseCheckBox71.Location = New System.Drawing.Point(85, 630)
        Me.UseCheckBox71.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox71.Name = "UseCheckBox71"
        Me.UseCheckBox71.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox71.TabIndex = 256
        Me.UseCheckBox71.UseVisualStyleBackColor = True
        Me.UseCheckBox71.Visible = False
        '
        'PageNumericUpDown71
        '
        Me.PageNumericUpDown71.Enabled = False
        Me.PageNumericUpDown71.Location = New System.Drawing.Point(115, 628)
        Me.PageNumericUpDown71.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown71.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown71.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown71.Name = "PageNumericUpDown71"
        Me.PageNumericUpDown71.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown71.TabIndex = 257
        Me.PageNumericUpDown71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown71.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown71.Visible = False
        '
        'BusyLabel64
        '
        Me.BusyLabel64.AutoSize = True
        Me.BusyLabel64.Enabled = False
        Me.BusyLabel64.ForeColor = System.Drawing.Color.White
        Me.BusyLabel64.Location = New System.Drawing.Point(325, 602)
        Me.BusyLabel64.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel64.Name = "BusyLabel64"
        Me.BusyLabel64.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel64.TabIndex = 250
        Me.BusyLabel64.Text = "●"
        Me.BusyLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel64.Visible = False
        '
        'NGLabel64
        '
        Me.NGLabel64.AutoSize = True
        Me.NGLabel64.Enabled = False
        Me.NGLabel64.ForeColor = System.Drawing.Color.White
        Me.NGLabel64.Location = New System.Drawing.Point(348, 602)
        Me.NGLabel64.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel64.Name = "NGLabel64"
        Me.NGLabel64.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel64.TabIndex = 251
        Me.NGLabel64.Text = "●"
        Me.NGLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel64.Visible = False
        '
        'OKLabel64
        '
        Me.OKLabel64.AutoSize = True
        Me.OKLabel64.Enabled = False
        Me.OKLabel64.ForeColor = System.Drawing.Color.White
        Me.OKLabel64.Location = New System.Drawing.Point(372, 602)
        Me.OKLabel64.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel64.Name = "OKLabel64"
        Me.OKLabel64.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel64.TabIndex = 252
        Me.OKLabel64.Text = "●"
        Me.OKLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel64.Visible = False
        '
        'ErrLabel64
        '
        Me.ErrLabel64.AutoSize = True
        Me.ErrLabel64.Enabled = False
        Me.ErrLabel64.ForeColor = System.Drawing.Color.White
        Me.ErrLabel64.Location = New System.Drawing.Point(395, 602)
        Me.ErrLabel64.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel64.Name = "ErrLabel64"
        Me.ErrLabel64.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel64.TabIndex = 253
        Me.ErrLabel64.Text = "●"
        Me.ErrLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel64.Visible = False
        '
        'RxTextBox64
        '
        Me.RxTextBox64.Enabled = False
        Me.RxTextBox64.Location = New System.Drawing.Point(224, 600)
        Me.RxTextBox64.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox64.Name = "RxTextBox64"
        Me.RxTextBox64.ReadOnly = True
        Me.RxTextBox64.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox64.TabIndex = 249
        Me.RxTextBox64.Visible = False
        '
        'TxTextBox64
        '
        Me.TxTextBox64.Enabled = False
        Me.TxTextBox64.Location = New System.Drawing.Point(152, 600)
        Me.TxTextBox64.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox64.Name = "TxTextBox64"
        Me.TxTextBox64.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox64.TabIndex = 248
        Me.TxTextBox64.Visible = False
        '
        'BoxLabel64
        '
        Me.BoxLabel64.AutoSize = True
        Me.BoxLabel64.Enabled = False
        Me.BoxLabel64.Location = New System.Drawing.Point(21, 602)
        Me.BoxLabel64.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel64.Name = "BoxLabel64"
        Me.BoxLabel64.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel64.TabIndex = 244
        Me.BoxLabel64.Text = "3"
        Me.BoxLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel64.Visible = False
        '
        'PortLabel64
        '
        Me.PortLabel64.AutoSize = True
        Me.PortLabel64.Enabled = False
        Me.PortLabel64.Location = New System.Drawing.Point(53, 602)
        Me.PortLabel64.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel64.Name = "PortLabel64"
        Me.PortLabel64.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel64.TabIndex = 245
        Me.PortLabel64.Text = "8"
        Me.PortLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel64.Visible = False
        '
        'UseCheckBox64
        '
        Me.UseCheckBox64.AutoSize = True
        Me.UseCheckBox64.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox64.Enabled = False
        Me.UseCheckBox64.Location = New System.Drawing.Point(85, 602)
        Me.UseCheckBox64.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox64.Name = "UseCheckBox64"
        Me.UseCheckBox64.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox64.TabIndex = 246
        Me.UseCheckBox64.UseVisualStyleBackColor = True
        Me.UseCheckBox64.Visible = False
        '
        'PageNumericUpDown64
        '
        Me.PageNumericUpDown64.Enabled = False
        Me.PageNumericUpDown64.Location = New System.Drawing.Point(115, 600)
        Me.PageNumericUpDown64.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown64.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown64.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown64.Name = "PageNumericUpDown64"
        Me.PageNumericUpDown64.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown64.TabIndex = 247
        Me.PageNumericUpDown64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown64.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown64.Visible = False
        '
        'BusyLabel63
        '
        Me.BusyLabel63.AutoSize = True
        Me.BusyLabel63.Enabled = False
        Me.BusyLabel63.ForeColor = System.Drawing.Color.White
        Me.BusyLabel63.Location = New System.Drawing.Point(325, 579)
        Me.BusyLabel63.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel63.Name = "BusyLabel63"
        Me.BusyLabel63.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel63.TabIndex = 240
        Me.BusyLabel63.Text = "●"
        Me.BusyLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel63.Visible = False
        '
        'NGLabel63
        '
        Me.NGLabel63.AutoSize = True
        Me.NGLabel63.Enabled = False
        Me.NGLabel63.ForeColor = System.Drawing.Color.White
        Me.NGLabel63.Location = New System.Drawing.Point(348, 579)
        Me.NGLabel63.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel63.Name = "NGLabel63"
        Me.NGLabel63.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel63.TabIndex = 241
        Me.NGLabel63.Text = "●"
        Me.NGLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel63.Visible = False
        '
        'OKLabel63
        '
        Me.OKLabel63.AutoSize = True
        Me.OKLabel63.Enabled = False
        Me.OKLabel63.ForeColor = System.Drawing.Color.White
        Me.OKLabel63.Location = New System.Drawing.Point(372, 579)
        Me.OKLabel63.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel63.Name = "OKLabel63"
        Me.OKLabel63.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel63.TabIndex = 242
        Me.OKLabel63.Text = "●"
        Me.OKLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel63.Visible = False
        '
        'ErrLabel63
        '
        Me.ErrLabel63.AutoSize = True
        Me.ErrLabel63.Enabled = False
        Me.ErrLabel63.ForeColor = System.Drawing.Color.White
        Me.ErrLabel63.Location = New System.Drawing.Point(395, 579)
        Me.ErrLabel63.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel63.Name = "ErrLabel63"
        Me.ErrLabel63.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel63.TabIndex = 243
        Me.ErrLabel63.Text = "●"
        Me.ErrLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel63.Visible = False
        '
        'RxTextBox63
        '
        Me.RxTextBox63.Enabled = False
        Me.RxTextBox63.Location = New System.Drawing.Point(224, 578)
        Me.RxTextBox63.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox63.Name = "RxTextBox63"
        Me.RxTextBox63.ReadOnly = True
        Me.RxTextBox63.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox63.TabIndex = 239
        Me.RxTextBox63.Visible = False
        '
        'TxTextBox63
        '
        Me.TxTextBox63.Enabled = False
        Me.TxTextBox63.Location = New System.Drawing.Point(152, 578)
        Me.TxTextBox63.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox63.Name = "TxTextBox63"
        Me.TxTextBox63.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox63.TabIndex = 238
        Me.TxTextBox63.Visible = False
        '
        'BoxLabel63
        '
        Me.BoxLabel63.AutoSize = True
        Me.BoxLabel63.Enabled = False
        Me.BoxLabel63.Location = New System.Drawing.Point(21, 580)
        Me.BoxLabel63.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel63.Name = "BoxLabel63"
        Me.BoxLabel63.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel63.TabIndex = 234
        Me.BoxLabel63.Text = "3"
        Me.BoxLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel63.Visible = False
        '
        'PortLabel63
        '
        Me.PortLabel63.AutoSize = True
        Me.PortLabel63.Enabled = False
        Me.PortLabel63.Location = New System.Drawing.Point(53, 580)
        Me.PortLabel63.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel63.Name = "PortLabel63"
        Me.PortLabel63.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel63.TabIndex = 235
        Me.PortLabel63.Text = "7"
        Me.PortLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel63.Visible = False
        '
        'UseCheckBox63
        '
        Me.UseCheckBox63.AutoSize = True
        Me.UseCheckBox63.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox63.Enabled = False
        Me.UseCheckBox63.Location = New System.Drawing.Point(85, 580)
        Me.UseCheckBox63.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox63.Name = "UseCheckBox63"
        Me.UseCheckBox63.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox63.TabIndex = 236
        Me.UseCheckBox63.UseVisualStyleBackColor = True
        Me.UseCheckBox63.Visible = False
        '
        'PageNumericUpDown63
        '
        Me.PageNumericUpDown63.Enabled = False
        Me.PageNumericUpDown63.Location = New System.Drawing.Point(115, 578)
        Me.PageNumericUpDown63.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown63.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown63.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown63.Name = "PageNumericUpDown63"
        Me.PageNumericUpDown63.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown63.TabIndex = 237
        Me.PageNumericUpDown63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown63.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown63.Visible = False
        '
        'BusyLabel62
        '
        Me.BusyLabel62.AutoSize = True
        Me.BusyLabel62.Enabled = False
        Me.BusyLabel62.ForeColor = System.Drawing.Color.White
        Me.BusyLabel62.Location = New System.Drawing.Point(325, 556)
        Me.BusyLabel62.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel62.Name = "BusyLabel62"
        Me.BusyLabel62.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel62.TabIndex = 230
        Me.BusyLabel62.Text = "●"
        Me.BusyLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel62.Visible = False
        '
        'NGLabel62
        '
        Me.NGLabel62.AutoSize = True
        Me.NGLabel62.Enabled = False
        Me.NGLabel62.ForeColor = System.Drawing.Color.White
        Me.NGLabel62.Location = New System.Drawing.Point(348, 556)
        Me.NGLabel62.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel62.Name = "NGLabel62"
        Me.NGLabel62.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel62.TabIndex = 231
        Me.NGLabel62.Text = "●"
        Me.NGLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel62.Visible = False
        '
        'OKLabel62
        '
        Me.OKLabel62.AutoSize = True
        Me.OKLabel62.Enabled = False
        Me.OKLabel62.ForeColor = System.Drawing.Color.White
        Me.OKLabel62.Location = New System.Drawing.Point(372, 556)
        Me.OKLabel62.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel62.Name = "OKLabel62"
        Me.OKLabel62.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel62.TabIndex = 232
        Me.OKLabel62.Text = "●"
        Me.OKLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel62.Visible = False
        '
        'ErrLabel62
        '
        Me.ErrLabel62.AutoSize = True
        Me.ErrLabel62.Enabled = False
        Me.ErrLabel62.ForeColor = System.Drawing.Color.White
        Me.ErrLabel62.Location = New System.Drawing.Point(395, 556)
        Me.ErrLabel62.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel62.Name = "ErrLabel62"
        Me.ErrLabel62.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel62.TabIndex = 233
        Me.ErrLabel62.Text = "●"
        Me.ErrLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel62.Visible = False
        '
        'RxTextBox62
        '
        Me.RxTextBox62.Enabled = False
        Me.RxTextBox62.Location = New System.Drawing.Point(224, 555)
        Me.RxTextBox62.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox62.Name = "RxTextBox62"
        Me.RxTextBox62.ReadOnly = True
        Me.RxTextBox62.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox62.TabIndex = 229
        Me.RxTextBox62.Visible = False
        '
        'TxTextBox62
        '
        Me.TxTextBox62.Enabled = False
        Me.TxTextBox62.Location = New System.Drawing.Point(152, 555)
        Me.TxTextBox62.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox62.Name = "TxTextBox62"
        Me.TxTextBox62.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox62.TabIndex = 228
        Me.TxTextBox62.Visible = False
        '
        'BoxLabel62
        '
        Me.BoxLabel62.AutoSize = True
        Me.BoxLabel62.Enabled = False
        Me.BoxLabel62.Location = New System.Drawing.Point(21, 558)
        Me.BoxLabel62.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel62.Name = "BoxLabel62"
        Me.BoxLabel62.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel62.TabIndex = 224
        Me.BoxLabel62.Text = "3"
        Me.BoxLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel62.Visible = False
        '
        'PortLabel62
        '
        Me.PortLabel62.AutoSize = True
        Me.PortLabel62.Enabled = False
        Me.PortLabel62.Location = New System.Drawing.Point(53, 558)
        Me.PortLabel62.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel62.Name = "PortLabel62"
        Me.PortLabel62.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel62.TabIndex = 225
        Me.PortLabel62.Text = "6"
        Me.PortLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel62.Visible = False
        '
        'UseCheckBox62
        '
        Me.UseCheckBox62.AutoSize = True
        Me.UseCheckBox62.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox62.Enabled = False
        Me.UseCheckBox62.Location = New System.Drawing.Point(85, 558)
        Me.UseCheckBox62.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox62.Name = "UseCheckBox62"
        Me.UseCheckBox62.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox62.TabIndex = 226
        Me.UseCheckBox62.UseVisualStyleBackColor = True
        Me.UseCheckBox62.Visible = False
        '
        'PageNumericUpDown62
        '
        Me.PageNumericUpDown62.Enabled = False
        Me.PageNumericUpDown62.Location = New System.Drawing.Point(115, 556)
        Me.PageNumericUpDown62.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown62.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown62.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown62.Name = "PageNumericUpDown62"
        Me.PageNumericUpDown62.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown62.TabIndex = 227
        Me.PageNumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown62.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown62.Visible = False
        '
        'BusyLabel61
        '
        Me.BusyLabel61.AutoSize = True
        Me.BusyLabel61.Enabled = False
        Me.BusyLabel61.ForeColor = System.Drawing.Color.White
        Me.BusyLabel61.Location = New System.Drawing.Point(325, 534)
        Me.BusyLabel61.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel61.Name = "BusyLabel61"
        Me.BusyLabel61.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel61.TabIndex = 220
        Me.BusyLabel61.Text = "●"
        Me.BusyLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel61.Visible = False
        '
        'NGLabel61
        '
        Me.NGLabel61.AutoSize = True
        Me.NGLabel61.Enabled = False
        Me.NGLabel61.ForeColor = System.Drawing.Color.White
        Me.NGLabel61.Location = New System.Drawing.Point(348, 534)
        Me.NGLabel61.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel61.Name = "NGLabel61"
        Me.NGLabel61.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel61.TabIndex = 221
        Me.NGLabel61.Text = "●"
        Me.NGLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel61.Visible = False
        '
        'OKLabel61
        '
        Me.OKLabel61.AutoSize = True
        Me.OKLabel61.Enabled = False
        Me.OKLabel61.ForeColor = System.Drawing.Color.White
        Me.OKLabel61.Location = New System.Drawing.Point(372, 534)
        Me.OKLabel61.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel61.Name = "OKLabel61"
        Me.OKLabel61.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel61.TabIndex = 222
        Me.OKLabel61.Text = "●"
        Me.OKLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel61.Visible = False
        '
        'ErrLabel61
        '
        Me.ErrLabel61.AutoSize = True
        Me.ErrLabel61.Enabled = False
        Me.ErrLabel61.ForeColor = System.Drawing.Color.White
        Me.ErrLabel61.Location = New System.Drawing.Point(395, 534)
        Me.ErrLabel61.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)

    End Sub

End Class
