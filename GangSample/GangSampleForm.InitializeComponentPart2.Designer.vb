Partial Class GangSampleForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'NGLabel84
        '
        Me.NGLabel84.ForeColor = System.Drawing.Color.White
        Me.NGLabel84.Location = New System.Drawing.Point(754, 1584)
        Me.NGLabel84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel84.Name = "NGLabel84"
        Me.NGLabel84.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel84.TabIndex = 331
        Me.NGLabel84.Text = "●"
        Me.NGLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel84
        '
        Me.OKLabel84.AutoSize = True
        Me.OKLabel84.ForeColor = System.Drawing.Color.White
        Me.OKLabel84.Location = New System.Drawing.Point(806, 1584)
        Me.OKLabel84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel84.Name = "OKLabel84"
        Me.OKLabel84.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel84.TabIndex = 332
        Me.OKLabel84.Text = "●"
        Me.OKLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel84
        '
        Me.ErrLabel84.AutoSize = True
        Me.ErrLabel84.ForeColor = System.Drawing.Color.White
        Me.ErrLabel84.Location = New System.Drawing.Point(856, 1584)
        Me.ErrLabel84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel84.Name = "ErrLabel84"
        Me.ErrLabel84.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel84.TabIndex = 333
        Me.ErrLabel84.Text = "●"
        Me.ErrLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox84
        '
        Me.RxTextBox84.Location = New System.Drawing.Point(485, 1580)
        Me.RxTextBox84.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox84.Name = "RxTextBox84"
        Me.RxTextBox84.ReadOnly = True
        Me.RxTextBox84.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox84.TabIndex = 329
        '
        'TxTextBox84
        '
        Me.TxTextBox84.Location = New System.Drawing.Point(329, 1580)
        Me.TxTextBox84.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox84.Name = "TxTextBox84"
        Me.TxTextBox84.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox84.TabIndex = 328
        '
        'BoxLabel84
        '
        Me.BoxLabel84.AutoSize = True
        Me.BoxLabel84.Location = New System.Drawing.Point(46, 1586)
        Me.BoxLabel84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel84.Name = "BoxLabel84"
        Me.BoxLabel84.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel84.TabIndex = 324
        Me.BoxLabel84.Text = "8"
        Me.BoxLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel84
        '
        Me.PortLabel84.AutoSize = True
        Me.PortLabel84.Location = New System.Drawing.Point(115, 1586)
        Me.PortLabel84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel84.Name = "PortLabel84"
        Me.PortLabel84.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel84.TabIndex = 325
        Me.PortLabel84.Text = "4"
        Me.PortLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox84
        '
        Me.UseCheckBox84.AutoSize = True
        Me.UseCheckBox84.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox84.Location = New System.Drawing.Point(184, 1586)
        Me.UseCheckBox84.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox84.Name = "UseCheckBox84"
        Me.UseCheckBox84.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox84.TabIndex = 326
        Me.UseCheckBox84.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown84
        '
        Me.PageNumericUpDown84.Location = New System.Drawing.Point(249, 1582)
        Me.PageNumericUpDown84.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown84.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown84.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown84.Name = "PageNumericUpDown84"
        Me.PageNumericUpDown84.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown84.TabIndex = 327
        Me.PageNumericUpDown84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown84.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel83
        '
        Me.BusyLabel83.AutoSize = True
        Me.BusyLabel83.ForeColor = System.Drawing.Color.White
        Me.BusyLabel83.Location = New System.Drawing.Point(704, 1540)
        Me.BusyLabel83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel83.Name = "BusyLabel83"
        Me.BusyLabel83.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel83.TabIndex = 320
        Me.BusyLabel83.Text = "●"
        Me.BusyLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel83
        '
        Me.NGLabel83.AutoSize = True
        Me.NGLabel83.ForeColor = System.Drawing.Color.White
        Me.NGLabel83.Location = New System.Drawing.Point(754, 1540)
        Me.NGLabel83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel83.Name = "NGLabel83"
        Me.NGLabel83.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel83.TabIndex = 321
        Me.NGLabel83.Text = "●"
        Me.NGLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel83
        '
        Me.OKLabel83.AutoSize = True
        Me.OKLabel83.ForeColor = System.Drawing.Color.White
        Me.OKLabel83.Location = New System.Drawing.Point(806, 1540)
        Me.OKLabel83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel83.Name = "OKLabel83"
        Me.OKLabel83.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel83.TabIndex = 322
        Me.OKLabel83.Text = "●"
        Me.OKLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel83
        '
        Me.ErrLabel83.AutoSize = True
        Me.ErrLabel83.ForeColor = System.Drawing.Color.White
        Me.ErrLabel83.Location = New System.Drawing.Point(856, 1540)
        Me.ErrLabel83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel83.Name = "ErrLabel83"
        Me.ErrLabel83.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel83.TabIndex = 323
        Me.ErrLabel83.Text = "●"
        Me.ErrLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox83
        '
        Me.RxTextBox83.Location = New System.Drawing.Point(485, 1536)
        Me.RxTextBox83.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox83.Name = "RxTextBox83"
        Me.RxTextBox83.ReadOnly = True
        Me.RxTextBox83.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox83.TabIndex = 319
        '
        'TxTextBox83
        '
        Me.TxTextBox83.Location = New System.Drawing.Point(329, 1536)
        Me.TxTextBox83.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox83.Name = "TxTextBox83"
        Me.TxTextBox83.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox83.TabIndex = 318
        '
        'BoxLabel83
        '
        Me.BoxLabel83.AutoSize = True
        Me.BoxLabel83.Location = New System.Drawing.Point(46, 1540)
        Me.BoxLabel83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel83.Name = "BoxLabel83"
        Me.BoxLabel83.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel83.TabIndex = 314
        Me.BoxLabel83.Text = "8"
        Me.BoxLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel83
        '
        Me.PortLabel83.AutoSize = True
        Me.PortLabel83.Location = New System.Drawing.Point(115, 1540)
        Me.PortLabel83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel83.Name = "PortLabel83"
        Me.PortLabel83.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel83.TabIndex = 315
        Me.PortLabel83.Text = "3"
        Me.PortLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox83
        '
        Me.UseCheckBox83.AutoSize = True
        Me.UseCheckBox83.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox83.Location = New System.Drawing.Point(184, 1540)
        Me.UseCheckBox83.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox83.Name = "UseCheckBox83"
        Me.UseCheckBox83.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox83.TabIndex = 316
        Me.UseCheckBox83.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown83
        '
        Me.PageNumericUpDown83.Location = New System.Drawing.Point(249, 1536)
        Me.PageNumericUpDown83.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown83.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown83.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown83.Name = "PageNumericUpDown83"
        Me.PageNumericUpDown83.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown83.TabIndex = 317
        Me.PageNumericUpDown83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown83.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel82
        '
        Me.BusyLabel82.AutoSize = True
        Me.BusyLabel82.ForeColor = System.Drawing.Color.White
        Me.BusyLabel82.Location = New System.Drawing.Point(704, 1494)
        Me.BusyLabel82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel82.Name = "BusyLabel82"
        Me.BusyLabel82.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel82.TabIndex = 310
        Me.BusyLabel82.Text = "●"
        Me.BusyLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel82
        '
        Me.NGLabel82.AutoSize = True
        Me.NGLabel82.ForeColor = System.Drawing.Color.White
        Me.NGLabel82.Location = New System.Drawing.Point(754, 1494)
        Me.NGLabel82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel82.Name = "NGLabel82"
        Me.NGLabel82.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel82.TabIndex = 311
        Me.NGLabel82.Text = "●"
        Me.NGLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel82
        '
        Me.OKLabel82.AutoSize = True
        Me.OKLabel82.ForeColor = System.Drawing.Color.White
        Me.OKLabel82.Location = New System.Drawing.Point(806, 1494)
        Me.OKLabel82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel82.Name = "OKLabel82"
        Me.OKLabel82.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel82.TabIndex = 312
        Me.OKLabel82.Text = "●"
        Me.OKLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel82
        '
        Me.ErrLabel82.AutoSize = True
        Me.ErrLabel82.ForeColor = System.Drawing.Color.White
        Me.ErrLabel82.Location = New System.Drawing.Point(856, 1494)
        Me.ErrLabel82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel82.Name = "ErrLabel82"
        Me.ErrLabel82.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel82.TabIndex = 313
        Me.ErrLabel82.Text = "●"
        Me.ErrLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox82
        '
        Me.RxTextBox82.Location = New System.Drawing.Point(485, 1492)
        Me.RxTextBox82.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox82.Name = "RxTextBox82"
        Me.RxTextBox82.ReadOnly = True
        Me.RxTextBox82.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox82.TabIndex = 309
        '
        'TxTextBox82
        '
        Me.TxTextBox82.Location = New System.Drawing.Point(329, 1492)
        Me.TxTextBox82.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox82.Name = "TxTextBox82"
        Me.TxTextBox82.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox82.TabIndex = 308
        '
        'BoxLabel82
        '
        Me.BoxLabel82.AutoSize = True
        Me.BoxLabel82.Location = New System.Drawing.Point(46, 1496)
        Me.BoxLabel82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel82.Name = "BoxLabel82"
        Me.BoxLabel82.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel82.TabIndex = 304
        Me.BoxLabel82.Text = "8"
        Me.BoxLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel82
        '
        Me.PortLabel82.AutoSize = True
        Me.PortLabel82.Location = New System.Drawing.Point(115, 1496)
        Me.PortLabel82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel82.Name = "PortLabel82"
        Me.PortLabel82.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel82.TabIndex = 305
        Me.PortLabel82.Text = "2"
        Me.PortLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox82
        '
        Me.UseCheckBox82.AutoSize = True
        Me.UseCheckBox82.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox82.Location = New System.Drawing.Point(184, 1496)
        Me.UseCheckBox82.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox82.Name = "UseCheckBox82"
        Me.UseCheckBox82.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox82.TabIndex = 306
        Me.UseCheckBox82.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown82
        '
        Me.PageNumericUpDown82.Location = New System.Drawing.Point(249, 1492)
        Me.PageNumericUpDown82.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown82.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown82.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown82.Name = "PageNumericUpDown82"
        Me.PageNumericUpDown82.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown82.TabIndex = 307
        Me.PageNumericUpDown82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown82.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel81
        '
        Me.BusyLabel81.AutoSize = True
        Me.BusyLabel81.ForeColor = System.Drawing.Color.White
        Me.BusyLabel81.Location = New System.Drawing.Point(704, 1448)
        Me.BusyLabel81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel81.Name = "BusyLabel81"
        Me.BusyLabel81.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel81.TabIndex = 300
        Me.BusyLabel81.Text = "●"
        Me.BusyLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel81
        '
        Me.NGLabel81.AutoSize = True
        Me.NGLabel81.ForeColor = System.Drawing.Color.White
        Me.NGLabel81.Location = New System.Drawing.Point(754, 1448)
        Me.NGLabel81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel81.Name = "NGLabel81"
        Me.NGLabel81.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel81.TabIndex = 301
        Me.NGLabel81.Text = "●"
        Me.NGLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel81
        '
        Me.OKLabel81.AutoSize = True
        Me.OKLabel81.ForeColor = System.Drawing.Color.White
        Me.OKLabel81.Location = New System.Drawing.Point(806, 1448)
        Me.OKLabel81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel81.Name = "OKLabel81"
        Me.OKLabel81.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel81.TabIndex = 302
        Me.OKLabel81.Text = "●"
        Me.OKLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel81
        '
        Me.ErrLabel81.AutoSize = True
        Me.ErrLabel81.ForeColor = System.Drawing.Color.White
        Me.ErrLabel81.Location = New System.Drawing.Point(856, 1448)
        Me.ErrLabel81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel81.Name = "ErrLabel81"
        Me.ErrLabel81.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel81.TabIndex = 303
        Me.ErrLabel81.Text = "●"
        Me.ErrLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox81
        '
        Me.RxTextBox81.Location = New System.Drawing.Point(485, 1446)
        Me.RxTextBox81.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox81.Name = "RxTextBox81"
        Me.RxTextBox81.ReadOnly = True
        Me.RxTextBox81.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox81.TabIndex = 299
        '
        'TxTextBox81
        '
        Me.TxTextBox81.Location = New System.Drawing.Point(329, 1446)
        Me.TxTextBox81.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox81.Name = "TxTextBox81"
        Me.TxTextBox81.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox81.TabIndex = 298
        '
        'BoxLabel81
        '
        Me.BoxLabel81.AutoSize = True
        Me.BoxLabel81.Location = New System.Drawing.Point(46, 1452)
        Me.BoxLabel81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel81.Name = "BoxLabel81"
        Me.BoxLabel81.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel81.TabIndex = 294
        Me.BoxLabel81.Text = "8"
        Me.BoxLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel81
        '
        Me.PortLabel81.AutoSize = True
        Me.PortLabel81.Location = New System.Drawing.Point(115, 1452)
        Me.PortLabel81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel81.Name = "PortLabel81"
        Me.PortLabel81.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel81.TabIndex = 295
        Me.PortLabel81.Text = "1"
        Me.PortLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox81
        '
        Me.UseCheckBox81.AutoSize = True
        Me.UseCheckBox81.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox81.Location = New System.Drawing.Point(184, 1452)
        Me.UseCheckBox81.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox81.Name = "UseCheckBox81"
        Me.UseCheckBox81.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox81.TabIndex = 296
        Me.UseCheckBox81.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown81
        '
        Me.PageNumericUpDown81.Location = New System.Drawing.Point(249, 1448)
        Me.PageNumericUpDown81.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown81.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown81.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown81.Name = "PageNumericUpDown81"
        Me.PageNumericUpDown81.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown81.TabIndex = 297
        Me.PageNumericUpDown81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown81.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel74
        '
        Me.BusyLabel74.AutoSize = True
        Me.BusyLabel74.ForeColor = System.Drawing.Color.White
        Me.BusyLabel74.Location = New System.Drawing.Point(704, 1394)
        Me.BusyLabel74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel74.Name = "BusyLabel74"
        Me.BusyLabel74.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel74.TabIndex = 290
        Me.BusyLabel74.Text = "●"
        Me.BusyLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel74
        '
        Me.NGLabel74.AutoSize = True
        Me.NGLabel74.ForeColor = System.Drawing.Color.White
        Me.NGLabel74.Location = New System.Drawing.Point(754, 1394)
        Me.NGLabel74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel74.Name = "NGLabel74"
        Me.NGLabel74.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel74.TabIndex = 291
        Me.NGLabel74.Text = "●"
        Me.NGLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel74
        '
        Me.OKLabel74.AutoSize = True
        Me.OKLabel74.ForeColor = System.Drawing.Color.White
        Me.OKLabel74.Location = New System.Drawing.Point(806, 1394)
        Me.OKLabel74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel74.Name = "OKLabel74"
        Me.OKLabel74.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel74.TabIndex = 292
        Me.OKLabel74.Text = "●"
        Me.OKLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel74
        '
        Me.ErrLabel74.AutoSize = True
        Me.ErrLabel74.ForeColor = System.Drawing.Color.White
        Me.ErrLabel74.Location = New System.Drawing.Point(856, 1394)
        Me.ErrLabel74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel74.Name = "ErrLabel74"
        Me.ErrLabel74.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel74.TabIndex = 293
        Me.ErrLabel74.Text = "●"
        Me.ErrLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox74
        '
        Me.RxTextBox74.Location = New System.Drawing.Point(485, 1392)
        Me.RxTextBox74.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox74.Name = "RxTextBox74"
        Me.RxTextBox74.ReadOnly = True
        Me.RxTextBox74.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox74.TabIndex = 289
        '
        'TxTextBox74
        '
        Me.TxTextBox74.Location = New System.Drawing.Point(329, 1392)
        Me.TxTextBox74.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox74.Name = "TxTextBox74"
        Me.TxTextBox74.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox74.TabIndex = 288
        '
        'BoxLabel74
        '
        Me.BoxLabel74.AutoSize = True
        Me.BoxLabel74.Location = New System.Drawing.Point(46, 1396)
        Me.BoxLabel74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel74.Name = "BoxLabel74"
        Me.BoxLabel74.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel74.TabIndex = 284
        Me.BoxLabel74.Text = "7"
        Me.BoxLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel74
        '
        Me.PortLabel74.AutoSize = True
        Me.PortLabel74.Location = New System.Drawing.Point(115, 1396)
        Me.PortLabel74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel74.Name = "PortLabel74"
        Me.PortLabel74.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel74.TabIndex = 285
        Me.PortLabel74.Text = "4"
        Me.PortLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox74
        '
        Me.UseCheckBox74.AutoSize = True
        Me.UseCheckBox74.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox74.Location = New System.Drawing.Point(184, 1396)
        Me.UseCheckBox74.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox74.Name = "UseCheckBox74"
        Me.UseCheckBox74.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox74.TabIndex = 286
        Me.UseCheckBox74.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown74
        '
        Me.PageNumericUpDown74.Location = New System.Drawing.Point(249, 1392)
        Me.PageNumericUpDown74.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown74.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown74.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown74.Name = "PageNumericUpDown74"
        Me.PageNumericUpDown74.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown74.TabIndex = 287
        Me.PageNumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown74.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel73
        '
        Me.BusyLabel73.AutoSize = True
        Me.BusyLabel73.ForeColor = System.Drawing.Color.White
        Me.BusyLabel73.Location = New System.Drawing.Point(704, 1348)
        Me.BusyLabel73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel73.Name = "BusyLabel73"
        Me.BusyLabel73.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel73.TabIndex = 280
        Me.BusyLabel73.Text = "●"
        Me.BusyLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel73
        '
        Me.NGLabel73.AutoSize = True
        Me.NGLabel73.ForeColor = System.Drawing.Color.White
        Me.NGLabel73.Location = New System.Drawing.Point(754, 1348)
        Me.NGLabel73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel73.Name = "NGLabel73"
        Me.NGLabel73.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel73.TabIndex = 281
        Me.NGLabel73.Text = "●"
        Me.NGLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel73
        '
        Me.OKLabel73.AutoSize = True
        Me.OKLabel73.ForeColor = System.Drawing.Color.White
        Me.OKLabel73.Location = New System.Drawing.Point(806, 1348)
        Me.OKLabel73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel73.Name = "OKLabel73"
        Me.OKLabel73.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel73.TabIndex = 282
        Me.OKLabel73.Text = "●"
        Me.OKLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel73
        '
        Me.ErrLabel73.AutoSize = True
        Me.ErrLabel73.ForeColor = System.Drawing.Color.White
        Me.ErrLabel73.Location = New System.Drawing.Point(856, 1348)
        Me.ErrLabel73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel73.Name = "ErrLabel73"
        Me.ErrLabel73.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel73.TabIndex = 283
        Me.ErrLabel73.Text = "●"
        Me.ErrLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox73
        '
        Me.RxTextBox73.Location = New System.Drawing.Point(485, 1346)
        Me.RxTextBox73.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox73.Name = "RxTextBox73"
        Me.RxTextBox73.ReadOnly = True
        Me.RxTextBox73.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox73.TabIndex = 279
        '
        'TxTextBox73
        '
        Me.TxTextBox73.Location = New System.Drawing.Point(329, 1346)
        Me.TxTextBox73.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox73.Name = "TxTextBox73"
        Me.TxTextBox73.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox73.TabIndex = 278
        '
        'BoxLabel73
        '
        Me.BoxLabel73.AutoSize = True
        Me.BoxLabel73.Location = New System.Drawing.Point(46, 1352)
        Me.BoxLabel73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel73.Name = "BoxLabel73"
        Me.BoxLabel73.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel73.TabIndex = 274
        Me.BoxLabel73.Text = "7"
        Me.BoxLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox73
        '
        Me.UseCheckBox73.AutoSize = True
        Me.UseCheckBox73.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox73.Location = New System.Drawing.Point(184, 1352)
        Me.UseCheckBox73.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox73.Name = "UseCheckBox73"
        Me.UseCheckBox73.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox73.TabIndex = 276
        Me.UseCheckBox73.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown73
        '
        Me.PageNumericUpDown73.Location = New System.Drawing.Point(249, 1348)
        Me.PageNumericUpDown73.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown73.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown73.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown73.Name = "PageNumericUpDown73"
        Me.PageNumericUpDown73.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown73.TabIndex = 277
        Me.PageNumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown73.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel72
        '
        Me.BusyLabel72.AutoSize = True
        Me.BusyLabel72.ForeColor = System.Drawing.Color.White
        Me.BusyLabel72.Location = New System.Drawing.Point(704, 1304)
        Me.BusyLabel72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel72.Name = "BusyLabel72"
        Me.BusyLabel72.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel72.TabIndex = 270
        Me.BusyLabel72.Text = "●"
        Me.BusyLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel72
        '
        Me.NGLabel72.AutoSize = True
        Me.NGLabel72.ForeColor = System.Drawing.Color.White
        Me.NGLabel72.Location = New System.Drawing.Point(754, 1304)
        Me.NGLabel72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel72.Name = "NGLabel72"
        Me.NGLabel72.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel72.TabIndex = 271
        Me.NGLabel72.Text = "●"
        Me.NGLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel72
        '
        Me.OKLabel72.AutoSize = True
        Me.OKLabel72.ForeColor = System.Drawing.Color.White
        Me.OKLabel72.Location = New System.Drawing.Point(806, 1304)
        Me.OKLabel72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel72.Name = "OKLabel72"
        Me.OKLabel72.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel72.TabIndex = 272
        Me.OKLabel72.Text = "●"
        Me.OKLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel72
        '
        Me.ErrLabel72.AutoSize = True
        Me.ErrLabel72.ForeColor = System.Drawing.Color.White
        Me.ErrLabel72.Location = New System.Drawing.Point(856, 1304)
        Me.ErrLabel72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel72.Name = "ErrLabel72"
        Me.ErrLabel72.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel72.TabIndex = 273
        Me.ErrLabel72.Text = "●"
        Me.ErrLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox72
        '
        Me.RxTextBox72.Location = New System.Drawing.Point(485, 1300)
        Me.RxTextBox72.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox72.Name = "RxTextBox72"
        Me.RxTextBox72.ReadOnly = True
        Me.RxTextBox72.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox72.TabIndex = 269
        '
        'TxTextBox72
        '
        Me.TxTextBox72.Location = New System.Drawing.Point(329, 1300)
        Me.TxTextBox72.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox72.Name = "TxTextBox72"
        Me.TxTextBox72.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox72.TabIndex = 268
        '
        'BoxLabel72
        '
        Me.BoxLabel72.AutoSize = True
        Me.BoxLabel72.Location = New System.Drawing.Point(46, 1306)
        Me.BoxLabel72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel72.Name = "BoxLabel72"
        Me.BoxLabel72.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel72.TabIndex = 264
        Me.BoxLabel72.Text = "7"
        Me.BoxLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel72
        '
        Me.PortLabel72.AutoSize = True
        Me.PortLabel72.Location = New System.Drawing.Point(115, 1306)
        Me.PortLabel72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel72.Name = "PortLabel72"
        Me.PortLabel72.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel72.TabIndex = 265
        Me.PortLabel72.Text = "2"
        Me.PortLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox72
        '
        Me.UseCheckBox72.AutoSize = True
        Me.UseCheckBox72.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox72.Location = New System.Drawing.Point(184, 1306)
        Me.UseCheckBox72.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox72.Name = "UseCheckBox72"
        Me.UseCheckBox72.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox72.TabIndex = 266
        Me.UseCheckBox72.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown72
        '
        Me.PageNumericUpDown72.Location = New System.Drawing.Point(249, 1302)
        Me.PageNumericUpDown72.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown72.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown72.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown72.Name = "PageNumericUpDown72"
        Me.PageNumericUpDown72.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown72.TabIndex = 267
        Me.PageNumericUpDown72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown72.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel71
        '
        Me.BusyLabel71.AutoSize = True
        Me.BusyLabel71.ForeColor = System.Drawing.Color.White
        Me.BusyLabel71.Location = New System.Drawing.Point(704, 1260)
        Me.BusyLabel71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel71.Name = "BusyLabel71"
        Me.BusyLabel71.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel71.TabIndex = 260
        Me.BusyLabel71.Text = "●"
        Me.BusyLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel71
        '
        Me.NGLabel71.AutoSize = True
        Me.NGLabel71.ForeColor = System.Drawing.Color.White
        Me.NGLabel71.Location = New System.Drawing.Point(754, 1260)
        Me.NGLabel71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel71.Name = "NGLabel71"
        Me.NGLabel71.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel71.TabIndex = 261
        Me.NGLabel71.Text = "●"
        Me.NGLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel71
        '
        Me.OKLabel71.AutoSize = True
        Me.OKLabel71.ForeColor = System.Drawing.Color.White
        Me.OKLabel71.Location = New System.Drawing.Point(806, 1260)
        Me.OKLabel71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel71.Name = "OKLabel71"
        Me.OKLabel71.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel71.TabIndex = 262
        Me.OKLabel71.Text = "●"
        Me.OKLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel71
        '
        Me.ErrLabel71.AutoSize = True
        Me.ErrLabel71.ForeColor = System.Drawing.Color.White
        Me.ErrLabel71.Location = New System.Drawing.Point(856, 1260)
        Me.ErrLabel71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel71.Name = "ErrLabel71"
        Me.ErrLabel71.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel71.TabIndex = 263
        Me.ErrLabel71.Text = "●"
        Me.ErrLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox71
        '
        Me.RxTextBox71.Location = New System.Drawing.Point(485, 1256)
        Me.RxTextBox71.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox71.Name = "RxTextBox71"
        Me.RxTextBox71.ReadOnly = True
        Me.RxTextBox71.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox71.TabIndex = 259
        '
        'TxTextBox71
        '
        Me.TxTextBox71.Location = New System.Drawing.Point(329, 1256)
        Me.TxTextBox71.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox71.Name = "TxTextBox71"
        Me.TxTextBox71.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox71.TabIndex = 258
        '
        'BoxLabel71
        '
        Me.BoxLabel71.AutoSize = True
        Me.BoxLabel71.Location = New System.Drawing.Point(46, 1260)
        Me.BoxLabel71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel71.Name = "BoxLabel71"
        Me.BoxLabel71.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel71.TabIndex = 254
        Me.BoxLabel71.Text = "7"
        Me.BoxLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel71
        '
        Me.PortLabel71.AutoSize = True
        Me.PortLabel71.Location = New System.Drawing.Point(115, 1260)
        Me.PortLabel71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel71.Name = "PortLabel71"
        Me.PortLabel71.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel71.TabIndex = 255
        Me.PortLabel71.Text = "1"
        Me.PortLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox71
        '
        Me.UseCheckBox71.AutoSize = True
        Me.UseCheckBox71.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox71.Location = New System.Drawing.Point(184, 1260)
        Me.UseCheckBox71.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox71.Name = "UseCheckBox71"
        Me.UseCheckBox71.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox71.TabIndex = 256
        Me.UseCheckBox71.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown71
        '
        Me.PageNumericUpDown71.Location = New System.Drawing.Point(249, 1256)
        Me.PageNumericUpDown71.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown71.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown71.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown71.Name = "PageNumericUpDown71"
        Me.PageNumericUpDown71.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown71.TabIndex = 257
        Me.PageNumericUpDown71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown71.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel64
        '
        Me.BusyLabel64.AutoSize = True
        Me.BusyLabel64.ForeColor = System.Drawing.Color.White
        Me.BusyLabel64.Location = New System.Drawing.Point(704, 1204)
        Me.BusyLabel64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel64.Name = "BusyLabel64"
        Me.BusyLabel64.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel64.TabIndex = 250
        Me.BusyLabel64.Text = "●"
        Me.BusyLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel64
        '
        Me.NGLabel64.AutoSize = True
        Me.NGLabel64.ForeColor = System.Drawing.Color.White
        Me.NGLabel64.Location = New System.Drawing.Point(754, 1204)
        Me.NGLabel64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel64.Name = "NGLabel64"
        Me.NGLabel64.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel64.TabIndex = 251
        Me.NGLabel64.Text = "●"
        Me.NGLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel64
        '
        Me.OKLabel64.AutoSize = True
        Me.OKLabel64.ForeColor = System.Drawing.Color.White
        Me.OKLabel64.Location = New System.Drawing.Point(806, 1204)
        Me.OKLabel64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel64.Name = "OKLabel64"
        Me.OKLabel64.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel64.TabIndex = 252
        Me.OKLabel64.Text = "●"
        Me.OKLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel64
        '
        Me.ErrLabel64.AutoSize = True
        Me.ErrLabel64.ForeColor = System.Drawing.Color.White
        Me.ErrLabel64.Location = New System.Drawing.Point(856, 1204)
        Me.ErrLabel64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel64.Name = "ErrLabel64"
        Me.ErrLabel64.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel64.TabIndex = 253
        Me.ErrLabel64.Text = "●"
        Me.ErrLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox64
        '
        Me.RxTextBox64.Location = New System.Drawing.Point(485, 1200)
        Me.RxTextBox64.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox64.Name = "RxTextBox64"
        Me.RxTextBox64.ReadOnly = True
        Me.RxTextBox64.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox64.TabIndex = 249
        '
        'TxTextBox64
        '
        Me.TxTextBox64.Location = New System.Drawing.Point(329, 1200)
        Me.TxTextBox64.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox64.Name = "TxTextBox64"
        Me.TxTextBox64.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox64.TabIndex = 248
        '
        'BoxLabel64
        '
        Me.BoxLabel64.AutoSize = True
        Me.BoxLabel64.Location = New System.Drawing.Point(46, 1204)
        Me.BoxLabel64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel64.Name = "BoxLabel64"
        Me.BoxLabel64.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel64.TabIndex = 244
        Me.BoxLabel64.Text = "6"
        Me.BoxLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel64
        '
        Me.PortLabel64.AutoSize = True
        Me.PortLabel64.Location = New System.Drawing.Point(115, 1204)
        Me.PortLabel64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel64.Name = "PortLabel64"
        Me.PortLabel64.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel64.TabIndex = 245
        Me.PortLabel64.Text = "4"
        Me.PortLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox64
        '
        Me.UseCheckBox64.AutoSize = True
        Me.UseCheckBox64.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox64.Location = New System.Drawing.Point(184, 1204)
        Me.UseCheckBox64.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox64.Name = "UseCheckBox64"
        Me.UseCheckBox64.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox64.TabIndex = 246
        Me.UseCheckBox64.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown64
        '
        Me.PageNumericUpDown64.Location = New System.Drawing.Point(249, 1200)
        Me.PageNumericUpDown64.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown64.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown64.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown64.Name = "PageNumericUpDown64"
        Me.PageNumericUpDown64.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown64.TabIndex = 247
        Me.PageNumericUpDown64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown64.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel63
        '
        Me.BusyLabel63.AutoSize = True
        Me.BusyLabel63.ForeColor = System.Drawing.Color.White
        Me.BusyLabel63.Location = New System.Drawing.Point(704, 1158)
        Me.BusyLabel63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel63.Name = "BusyLabel63"
        Me.BusyLabel63.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel63.TabIndex = 240
        Me.BusyLabel63.Text = "●"
        Me.BusyLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel63
        '
        Me.NGLabel63.AutoSize = True
        Me.NGLabel63.ForeColor = System.Drawing.Color.White
        Me.NGLabel63.Location = New System.Drawing.Point(754, 1158)
        Me.NGLabel63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel63.Name = "NGLabel63"
        Me.NGLabel63.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel63.TabIndex = 241
        Me.NGLabel63.Text = "●"
        Me.NGLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel63
        '
        Me.OKLabel63.AutoSize = True
        Me.OKLabel63.ForeColor = System.Drawing.Color.White
        Me.OKLabel63.Location = New System.Drawing.Point(806, 1158)
        Me.OKLabel63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel63.Name = "OKLabel63"
        Me.OKLabel63.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel63.TabIndex = 242
        Me.OKLabel63.Text = "●"
        Me.OKLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel63
        '
        Me.ErrLabel63.AutoSize = True
        Me.ErrLabel63.ForeColor = System.Drawing.Color.White
        Me.ErrLabel63.Location = New System.Drawing.Point(856, 1158)
        Me.ErrLabel63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel63.Name = "ErrLabel63"
        Me.ErrLabel63.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel63.TabIndex = 243
        Me.ErrLabel63.Text = "●"
        Me.ErrLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox63
        '
        Me.RxTextBox63.Location = New System.Drawing.Point(485, 1156)
        Me.RxTextBox63.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox63.Name = "RxTextBox63"
        Me.RxTextBox63.ReadOnly = True
        Me.RxTextBox63.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox63.TabIndex = 239
        '
        'TxTextBox63
        '
        Me.TxTextBox63.Location = New System.Drawing.Point(329, 1156)
        Me.TxTextBox63.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox63.Name = "TxTextBox63"
        Me.TxTextBox63.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox63.TabIndex = 238
        '
        'BoxLabel63
        '
        Me.BoxLabel63.AutoSize = True
        Me.BoxLabel63.Location = New System.Drawing.Point(46, 1160)
        Me.BoxLabel63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel63.Name = "BoxLabel63"
        Me.BoxLabel63.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel63.TabIndex = 234
        Me.BoxLabel63.Text = "6"
        Me.BoxLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel63
        '
        Me.PortLabel63.AutoSize = True
        Me.PortLabel63.Location = New System.Drawing.Point(115, 1160)
        Me.PortLabel63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel63.Name = "PortLabel63"
        Me.PortLabel63.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel63.TabIndex = 235
        Me.PortLabel63.Text = "3"
        Me.PortLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox63
        '
        Me.UseCheckBox63.AutoSize = True
        Me.UseCheckBox63.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox63.Location = New System.Drawing.Point(184, 1160)
        Me.UseCheckBox63.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox63.Name = "UseCheckBox63"
        Me.UseCheckBox63.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox63.TabIndex = 236
        Me.UseCheckBox63.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown63
        '
        Me.PageNumericUpDown63.Location = New System.Drawing.Point(249, 1156)
        Me.PageNumericUpDown63.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown63.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown63.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown63.Name = "PageNumericUpDown63"
        Me.PageNumericUpDown63.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown63.TabIndex = 237
        Me.PageNumericUpDown63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown63.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel62
        '
        Me.BusyLabel62.AutoSize = True
        Me.BusyLabel62.ForeColor = System.Drawing.Color.White
        Me.BusyLabel62.Location = New System.Drawing.Point(704, 1112)
        Me.BusyLabel62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel62.Name = "BusyLabel62"
        Me.BusyLabel62.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel62.TabIndex = 230
        Me.BusyLabel62.Text = "●"
        Me.BusyLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel62
        '
        Me.NGLabel62.AutoSize = True
        Me.NGLabel62.ForeColor = System.Drawing.Color.White
        Me.NGLabel62.Location = New System.Drawing.Point(754, 1112)
        Me.NGLabel62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel62.Name = "NGLabel62"
        Me.NGLabel62.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel62.TabIndex = 231
        Me.NGLabel62.Text = "●"
        Me.NGLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel62
        '
        Me.OKLabel62.AutoSize = True
        Me.OKLabel62.ForeColor = System.Drawing.Color.White
        Me.OKLabel62.Location = New System.Drawing.Point(806, 1112)
        Me.OKLabel62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel62.Name = "OKLabel62"
        Me.OKLabel62.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel62.TabIndex = 232
        Me.OKLabel62.Text = "●"
        Me.OKLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel62
        '
        Me.ErrLabel62.AutoSize = True
        Me.ErrLabel62.ForeColor = System.Drawing.Color.White
        Me.ErrLabel62.Location = New System.Drawing.Point(856, 1112)
        Me.ErrLabel62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel62.Name = "ErrLabel62"
        Me.ErrLabel62.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel62.TabIndex = 233
        Me.ErrLabel62.Text = "●"
        Me.ErrLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox62
        '
        Me.RxTextBox62.Location = New System.Drawing.Point(485, 1110)
        Me.RxTextBox62.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox62.Name = "RxTextBox62"
        Me.RxTextBox62.ReadOnly = True
        Me.RxTextBox62.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox62.TabIndex = 229
        '
        'TxTextBox62
        '
        Me.TxTextBox62.Location = New System.Drawing.Point(329, 1110)
        Me.TxTextBox62.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox62.Name = "TxTextBox62"
        Me.TxTextBox62.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox62.TabIndex = 228
        '
        'BoxLabel62
        '
        Me.BoxLabel62.AutoSize = True
        Me.BoxLabel62.Location = New System.Drawing.Point(46, 1116)
        Me.BoxLabel62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel62.Name = "BoxLabel62"
        Me.BoxLabel62.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel62.TabIndex = 224
        Me.BoxLabel62.Text = "6"
        Me.BoxLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel62
        '
        Me.PortLabel62.AutoSize = True
        Me.PortLabel62.Location = New System.Drawing.Point(115, 1116)
        Me.PortLabel62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel62.Name = "PortLabel62"
        Me.PortLabel62.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel62.TabIndex = 225
        Me.PortLabel62.Text = "2"
        Me.PortLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox62
        '
        Me.UseCheckBox62.AutoSize = True
        Me.UseCheckBox62.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox62.Location = New System.Drawing.Point(184, 1116)
        Me.UseCheckBox62.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox62.Name = "UseCheckBox62"
        Me.UseCheckBox62.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox62.TabIndex = 226
        Me.UseCheckBox62.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown62
        '
        Me.PageNumericUpDown62.Location = New System.Drawing.Point(249, 1112)
        Me.PageNumericUpDown62.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown62.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown62.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown62.Name = "PageNumericUpDown62"
        Me.PageNumericUpDown62.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown62.TabIndex = 227
        Me.PageNumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown62.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel61
        '
        Me.BusyLabel61.AutoSize = True
        Me.BusyLabel61.ForeColor = System.Drawing.Color.White
        Me.BusyLabel61.Location = New System.Drawing.Point(704, 1068)
        Me.BusyLabel61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel61.Name = "BusyLabel61"
        Me.BusyLabel61.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel61.TabIndex = 220
        Me.BusyLabel61.Text = "●"
        Me.BusyLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel61
        '
        Me.NGLabel61.AutoSize = True
        Me.NGLabel61.ForeColor = System.Drawing.Color.White
        Me.NGLabel61.Location = New System.Drawing.Point(754, 1068)
        Me.NGLabel61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel61.Name = "NGLabel61"
        Me.NGLabel61.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel61.TabIndex = 221
        Me.NGLabel61.Text = "●"
        Me.NGLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel61
        '
        Me.OKLabel61.AutoSize = True
        Me.OKLabel61.ForeColor = System.Drawing.Color.White
        Me.OKLabel61.Location = New System.Drawing.Point(806, 1068)
        Me.OKLabel61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel61.Name = "OKLabel61"
        Me.OKLabel61.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel61.TabIndex = 222
        Me.OKLabel61.Text = "●"
        Me.OKLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel61
        '
        Me.ErrLabel61.AutoSize = True
        Me.ErrLabel61.ForeColor = System.Drawing.Color.White
        Me.ErrLabel61.Location = New System.Drawing.Point(856, 1068)
        Me.ErrLabel61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel61.Name = "ErrLabel61"
        Me.ErrLabel61.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel61.TabIndex = 223
        Me.ErrLabel61.Text = "●"
        Me.ErrLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox61
        '
        Me.RxTextBox61.Location = New System.Drawing.Point(485, 1064)
        Me.RxTextBox61.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox61.Name = "RxTextBox61"
        Me.RxTextBox61.ReadOnly = True
        Me.RxTextBox61.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox61.TabIndex = 219
        '
        'TxTextBox61
        '
        Me.TxTextBox61.Location = New System.Drawing.Point(329, 1064)
        Me.TxTextBox61.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox61.Name = "TxTextBox61"
        Me.TxTextBox61.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox61.TabIndex = 218
        '
        'BoxLabel61
        '
        Me.BoxLabel61.AutoSize = True
        Me.BoxLabel61.Location = New System.Drawing.Point(46, 1070)
        Me.BoxLabel61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel61.Name = "BoxLabel61"
        Me.BoxLabel61.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel61.TabIndex = 214
        Me.BoxLabel61.Text = "6"
        Me.BoxLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel61
        '
        Me.PortLabel61.AutoSize = True
        Me.PortLabel61.Location = New System.Drawing.Point(115, 1070)
        Me.PortLabel61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel61.Name = "PortLabel61"
        Me.PortLabel61.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel61.TabIndex = 215
        Me.PortLabel61.Text = "1"
        Me.PortLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox61
        '
        Me.UseCheckBox61.AutoSize = True
        Me.UseCheckBox61.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox61.Location = New System.Drawing.Point(184, 1070)
        Me.UseCheckBox61.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox61.Name = "UseCheckBox61"
        Me.UseCheckBox61.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox61.TabIndex = 216
        Me.UseCheckBox61.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown61
        '
        Me.PageNumericUpDown61.Location = New System.Drawing.Point(249, 1066)
        Me.PageNumericUpDown61.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown61.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown61.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown61.Name = "PageNumericUpDown61"
        Me.PageNumericUpDown61.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown61.TabIndex = 217
        Me.PageNumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown61.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel54
        '
        Me.BusyLabel54.AutoSize = True
        Me.BusyLabel54.ForeColor = System.Drawing.Color.White
        Me.BusyLabel54.Location = New System.Drawing.Point(704, 1012)
        Me.BusyLabel54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel54.Name = "BusyLabel54"
        Me.BusyLabel54.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel54.TabIndex = 210
        Me.BusyLabel54.Text = "●"
        Me.BusyLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel54
        '
        Me.NGLabel54.AutoSize = True
        Me.NGLabel54.ForeColor = System.Drawing.Color.White
        Me.NGLabel54.Location = New System.Drawing.Point(754, 1012)
        Me.NGLabel54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel54.Name = "NGLabel54"
        Me.NGLabel54.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel54.TabIndex = 211
        Me.NGLabel54.Text = "●"
        Me.NGLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel54
        '
        Me.OKLabel54.AutoSize = True
        Me.OKLabel54.ForeColor = System.Drawing.Color.White
        Me.OKLabel54.Location = New System.Drawing.Point(806, 1012)
        Me.OKLabel54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel54.Name = "OKLabel54"
        Me.OKLabel54.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel54.TabIndex = 212
        Me.OKLabel54.Text = "●"
        Me.OKLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel54
        '
        Me.ErrLabel54.AutoSize = True
        Me.ErrLabel54.ForeColor = System.Drawing.Color.White
        Me.ErrLabel54.Location = New System.Drawing.Point(856, 1012)
        Me.ErrLabel54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel54.Name = "ErrLabel54"
        Me.ErrLabel54.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel54.TabIndex = 213
        Me.ErrLabel54.Text = "●"
        Me.ErrLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox54
        '
        Me.RxTextBox54.Location = New System.Drawing.Point(485, 1010)
        Me.RxTextBox54.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox54.Name = "RxTextBox54"
        Me.RxTextBox54.ReadOnly = True
        Me.RxTextBox54.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox54.TabIndex = 209
        '
        'TxTextBox54
        '
        Me.TxTextBox54.Location = New System.Drawing.Point(329, 1010)
        Me.TxTextBox54.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox54.Name = "TxTextBox54"
        Me.TxTextBox54.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox54.TabIndex = 208
        '
        'BoxLabel54
        '
        Me.BoxLabel54.AutoSize = True
        Me.BoxLabel54.Location = New System.Drawing.Point(46, 1016)
        Me.BoxLabel54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel54.Name = "BoxLabel54"
        Me.BoxLabel54.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel54.TabIndex = 204
        Me.BoxLabel54.Text = "5"
        Me.BoxLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel54
        '
        Me.PortLabel54.AutoSize = True
        Me.PortLabel54.Location = New System.Drawing.Point(115, 1016)
        Me.PortLabel54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel54.Name = "PortLabel54"
        Me.PortLabel54.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel54.TabIndex = 205
        Me.PortLabel54.Text = "4"
        Me.PortLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox54
        '
        Me.UseCheckBox54.AutoSize = True
        Me.UseCheckBox54.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox54.Location = New System.Drawing.Point(184, 1016)
        Me.UseCheckBox54.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox54.Name = "UseCheckBox54"
        Me.UseCheckBox54.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox54.TabIndex = 206
        Me.UseCheckBox54.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown54
        '
        Me.PageNumericUpDown54.Location = New System.Drawing.Point(249, 1012)
        Me.PageNumericUpDown54.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown54.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown54.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown54.Name = "PageNumericUpDown54"
        Me.PageNumericUpDown54.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown54.TabIndex = 207
        Me.PageNumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown54.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel53
        '
        Me.BusyLabel53.AutoSize = True
        Me.BusyLabel53.ForeColor = System.Drawing.Color.White
        Me.BusyLabel53.Location = New System.Drawing.Point(704, 968)
        Me.BusyLabel53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel53.Name = "BusyLabel53"
        Me.BusyLabel53.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel53.TabIndex = 200
        Me.BusyLabel53.Text = "●"
        Me.BusyLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel53
        '
        Me.NGLabel53.AutoSize = True
        Me.NGLabel53.ForeColor = System.Drawing.Color.White

    End Sub

End Class
