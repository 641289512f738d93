Partial Class GangSampleForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'OKLabel22
        '
        Me.OKLabel22.AutoSize = True
        Me.OKLabel22.ForeColor = System.Drawing.Color.White
        Me.OKLabel22.Location = New System.Drawing.Point(806, 352)
        Me.OKLabel22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel22.Name = "OKLabel22"
        Me.OKLabel22.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel22.TabIndex = 71
        Me.OKLabel22.Text = "●"
        Me.OKLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel22
        '
        Me.ErrLabel22.AutoSize = True
        Me.ErrLabel22.ForeColor = System.Drawing.Color.White
        Me.ErrLabel22.Location = New System.Drawing.Point(856, 352)
        Me.ErrLabel22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel22.Name = "ErrLabel22"
        Me.ErrLabel22.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel22.TabIndex = 72
        Me.ErrLabel22.Text = "●"
        Me.ErrLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox22
        '
        Me.RxTextBox22.Location = New System.Drawing.Point(485, 350)
        Me.RxTextBox22.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox22.Name = "RxTextBox22"
        Me.RxTextBox22.ReadOnly = True
        Me.RxTextBox22.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox22.TabIndex = 68
        '
        'TxTextBox22
        '
        Me.TxTextBox22.Location = New System.Drawing.Point(329, 350)
        Me.TxTextBox22.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox22.Name = "TxTextBox22"
        Me.TxTextBox22.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox22.TabIndex = 67
        '
        'BoxLabel22
        '
        Me.BoxLabel22.AutoSize = True
        Me.BoxLabel22.Location = New System.Drawing.Point(46, 356)
        Me.BoxLabel22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel22.Name = "BoxLabel22"
        Me.BoxLabel22.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel22.TabIndex = 63
        Me.BoxLabel22.Text = "2"
        Me.BoxLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel22
        '
        Me.PortLabel22.AutoSize = True
        Me.PortLabel22.Location = New System.Drawing.Point(115, 356)
        Me.PortLabel22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel22.Name = "PortLabel22"
        Me.PortLabel22.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel22.TabIndex = 64
        Me.PortLabel22.Text = "2"
        Me.PortLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox22
        '
        Me.UseCheckBox22.AutoSize = True
        Me.UseCheckBox22.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox22.Location = New System.Drawing.Point(184, 356)
        Me.UseCheckBox22.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox22.Name = "UseCheckBox22"
        Me.UseCheckBox22.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox22.TabIndex = 65
        Me.UseCheckBox22.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown22
        '
        Me.PageNumericUpDown22.Location = New System.Drawing.Point(249, 352)
        Me.PageNumericUpDown22.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown22.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown22.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown22.Name = "PageNumericUpDown22"
        Me.PageNumericUpDown22.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown22.TabIndex = 66
        Me.PageNumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown22.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel21
        '
        Me.BusyLabel21.AutoSize = True
        Me.BusyLabel21.ForeColor = System.Drawing.Color.White
        Me.BusyLabel21.Location = New System.Drawing.Point(704, 308)
        Me.BusyLabel21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel21.Name = "BusyLabel21"
        Me.BusyLabel21.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel21.TabIndex = 59
        Me.BusyLabel21.Text = "●"
        Me.BusyLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel21
        '
        Me.NGLabel21.AutoSize = True
        Me.NGLabel21.ForeColor = System.Drawing.Color.White
        Me.NGLabel21.Location = New System.Drawing.Point(754, 308)
        Me.NGLabel21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel21.Name = "NGLabel21"
        Me.NGLabel21.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel21.TabIndex = 60
        Me.NGLabel21.Text = "●"
        Me.NGLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel21
        '
        Me.OKLabel21.AutoSize = True
        Me.OKLabel21.ForeColor = System.Drawing.Color.White
        Me.OKLabel21.Location = New System.Drawing.Point(806, 308)
        Me.OKLabel21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel21.Name = "OKLabel21"
        Me.OKLabel21.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel21.TabIndex = 61
        Me.OKLabel21.Text = "●"
        Me.OKLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel21
        '
        Me.ErrLabel21.AutoSize = True
        Me.ErrLabel21.ForeColor = System.Drawing.Color.White
        Me.ErrLabel21.Location = New System.Drawing.Point(856, 308)
        Me.ErrLabel21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel21.Name = "ErrLabel21"
        Me.ErrLabel21.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel21.TabIndex = 62
        Me.ErrLabel21.Text = "●"
        Me.ErrLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox21
        '
        Me.RxTextBox21.Location = New System.Drawing.Point(485, 304)
        Me.RxTextBox21.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox21.Name = "RxTextBox21"
        Me.RxTextBox21.ReadOnly = True
        Me.RxTextBox21.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox21.TabIndex = 58
        '
        'TxTextBox21
        '
        Me.TxTextBox21.Location = New System.Drawing.Point(329, 304)
        Me.TxTextBox21.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox21.Name = "TxTextBox21"
        Me.TxTextBox21.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox21.TabIndex = 57
        '
        'BoxLabel21
        '
        Me.BoxLabel21.AutoSize = True
        Me.BoxLabel21.Location = New System.Drawing.Point(46, 310)
        Me.BoxLabel21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel21.Name = "BoxLabel21"
        Me.BoxLabel21.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel21.TabIndex = 53
        Me.BoxLabel21.Text = "2"
        Me.BoxLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel21
        '
        Me.PortLabel21.AutoSize = True
        Me.PortLabel21.Location = New System.Drawing.Point(115, 310)
        Me.PortLabel21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel21.Name = "PortLabel21"
        Me.PortLabel21.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel21.TabIndex = 54
        Me.PortLabel21.Text = "1"
        Me.PortLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox21
        '
        Me.UseCheckBox21.AutoSize = True
        Me.UseCheckBox21.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox21.Location = New System.Drawing.Point(184, 310)
        Me.UseCheckBox21.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox21.Name = "UseCheckBox21"
        Me.UseCheckBox21.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox21.TabIndex = 55
        Me.UseCheckBox21.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown21
        '
        Me.PageNumericUpDown21.Location = New System.Drawing.Point(249, 306)
        Me.PageNumericUpDown21.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown21.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown21.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown21.Name = "PageNumericUpDown21"
        Me.PageNumericUpDown21.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown21.TabIndex = 56
        Me.PageNumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown21.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BoxLabelALL
        '
        Me.BoxLabelALL.AutoSize = True
        Me.BoxLabelALL.Location = New System.Drawing.Point(46, 72)
        Me.BoxLabelALL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabelALL.Name = "BoxLabelALL"
        Me.BoxLabelALL.Size = New System.Drawing.Size(35, 24)
        Me.BoxLabelALL.TabIndex = 10
        Me.BoxLabelALL.Text = "All"
        Me.BoxLabelALL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBoxAll
        '
        Me.UseCheckBoxAll.AutoSize = True
        Me.UseCheckBoxAll.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBoxAll.Location = New System.Drawing.Point(184, 72)
        Me.UseCheckBoxAll.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBoxAll.Name = "UseCheckBoxAll"
        Me.UseCheckBoxAll.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBoxAll.TabIndex = 11
        Me.UseCheckBoxAll.UseVisualStyleBackColor = True
        '
        'PageNumericUpDownAll
        '
        Me.PageNumericUpDownAll.Location = New System.Drawing.Point(249, 68)
        Me.PageNumericUpDownAll.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDownAll.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDownAll.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDownAll.Name = "PageNumericUpDownAll"
        Me.PageNumericUpDownAll.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDownAll.TabIndex = 12
        Me.PageNumericUpDownAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDownAll.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel14
        '
        Me.BusyLabel14.AutoSize = True
        Me.BusyLabel14.ForeColor = System.Drawing.Color.White
        Me.BusyLabel14.Location = New System.Drawing.Point(704, 252)
        Me.BusyLabel14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel14.Name = "BusyLabel14"
        Me.BusyLabel14.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel14.TabIndex = 49
        Me.BusyLabel14.Text = "●"
        Me.BusyLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel14
        '
        Me.NGLabel14.AutoSize = True
        Me.NGLabel14.ForeColor = System.Drawing.Color.White
        Me.NGLabel14.Location = New System.Drawing.Point(754, 252)
        Me.NGLabel14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel14.Name = "NGLabel14"
        Me.NGLabel14.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel14.TabIndex = 50
        Me.NGLabel14.Text = "●"
        Me.NGLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel14
        '
        Me.OKLabel14.AutoSize = True
        Me.OKLabel14.ForeColor = System.Drawing.Color.White
        Me.OKLabel14.Location = New System.Drawing.Point(806, 252)
        Me.OKLabel14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel14.Name = "OKLabel14"
        Me.OKLabel14.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel14.TabIndex = 51
        Me.OKLabel14.Text = "●"
        Me.OKLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel14
        '
        Me.ErrLabel14.AutoSize = True
        Me.ErrLabel14.ForeColor = System.Drawing.Color.White
        Me.ErrLabel14.Location = New System.Drawing.Point(856, 252)
        Me.ErrLabel14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel14.Name = "ErrLabel14"
        Me.ErrLabel14.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel14.TabIndex = 52
        Me.ErrLabel14.Text = "●"
        Me.ErrLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox14
        '
        Me.RxTextBox14.Location = New System.Drawing.Point(485, 250)
        Me.RxTextBox14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox14.Name = "RxTextBox14"
        Me.RxTextBox14.ReadOnly = True
        Me.RxTextBox14.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox14.TabIndex = 48
        '
        'TxTextBox14
        '
        Me.TxTextBox14.Location = New System.Drawing.Point(329, 250)
        Me.TxTextBox14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox14.Name = "TxTextBox14"
        Me.TxTextBox14.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox14.TabIndex = 47
        '
        'BoxLabel14
        '
        Me.BoxLabel14.AutoSize = True
        Me.BoxLabel14.Location = New System.Drawing.Point(46, 256)
        Me.BoxLabel14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel14.Name = "BoxLabel14"
        Me.BoxLabel14.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel14.TabIndex = 43
        Me.BoxLabel14.Text = "1"
        Me.BoxLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel14
        '
        Me.PortLabel14.AutoSize = True
        Me.PortLabel14.Location = New System.Drawing.Point(115, 256)
        Me.PortLabel14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel14.Name = "PortLabel14"
        Me.PortLabel14.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel14.TabIndex = 44
        Me.PortLabel14.Text = "4"
        Me.PortLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox14
        '
        Me.UseCheckBox14.AutoSize = True
        Me.UseCheckBox14.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox14.Location = New System.Drawing.Point(184, 256)
        Me.UseCheckBox14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox14.Name = "UseCheckBox14"
        Me.UseCheckBox14.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox14.TabIndex = 45
        Me.UseCheckBox14.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown14
        '
        Me.PageNumericUpDown14.Location = New System.Drawing.Point(249, 252)
        Me.PageNumericUpDown14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown14.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown14.Name = "PageNumericUpDown14"
        Me.PageNumericUpDown14.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown14.TabIndex = 46
        Me.PageNumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown14.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel13
        '
        Me.BusyLabel13.AutoSize = True
        Me.BusyLabel13.ForeColor = System.Drawing.Color.White
        Me.BusyLabel13.Location = New System.Drawing.Point(704, 208)
        Me.BusyLabel13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel13.Name = "BusyLabel13"
        Me.BusyLabel13.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel13.TabIndex = 39
        Me.BusyLabel13.Text = "●"
        Me.BusyLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel13
        '
        Me.NGLabel13.AutoSize = True
        Me.NGLabel13.ForeColor = System.Drawing.Color.White
        Me.NGLabel13.Location = New System.Drawing.Point(754, 208)
        Me.NGLabel13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel13.Name = "NGLabel13"
        Me.NGLabel13.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel13.TabIndex = 40
        Me.NGLabel13.Text = "●"
        Me.NGLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel13
        '
        Me.OKLabel13.AutoSize = True
        Me.OKLabel13.ForeColor = System.Drawing.Color.White
        Me.OKLabel13.Location = New System.Drawing.Point(806, 208)
        Me.OKLabel13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel13.Name = "OKLabel13"
        Me.OKLabel13.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel13.TabIndex = 41
        Me.OKLabel13.Text = "●"
        Me.OKLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel13
        '
        Me.ErrLabel13.AutoSize = True
        Me.ErrLabel13.ForeColor = System.Drawing.Color.White
        Me.ErrLabel13.Location = New System.Drawing.Point(856, 208)
        Me.ErrLabel13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel13.Name = "ErrLabel13"
        Me.ErrLabel13.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel13.TabIndex = 42
        Me.ErrLabel13.Text = "●"
        Me.ErrLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox13
        '
        Me.RxTextBox13.Location = New System.Drawing.Point(485, 204)
        Me.RxTextBox13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox13.Name = "RxTextBox13"
        Me.RxTextBox13.ReadOnly = True
        Me.RxTextBox13.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox13.TabIndex = 38
        '
        'TxTextBox13
        '
        Me.TxTextBox13.Location = New System.Drawing.Point(329, 204)
        Me.TxTextBox13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox13.Name = "TxTextBox13"
        Me.TxTextBox13.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox13.TabIndex = 37
        '
        'BoxLabel13
        '
        Me.BoxLabel13.AutoSize = True
        Me.BoxLabel13.Location = New System.Drawing.Point(46, 210)
        Me.BoxLabel13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel13.Name = "BoxLabel13"
        Me.BoxLabel13.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel13.TabIndex = 33
        Me.BoxLabel13.Text = "1"
        Me.BoxLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel13
        '
        Me.PortLabel13.AutoSize = True
        Me.PortLabel13.Location = New System.Drawing.Point(115, 210)
        Me.PortLabel13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel13.Name = "PortLabel13"
        Me.PortLabel13.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel13.TabIndex = 34
        Me.PortLabel13.Text = "3"
        Me.PortLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox13
        '
        Me.UseCheckBox13.AutoSize = True
        Me.UseCheckBox13.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox13.Location = New System.Drawing.Point(184, 210)
        Me.UseCheckBox13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox13.Name = "UseCheckBox13"
        Me.UseCheckBox13.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox13.TabIndex = 35
        Me.UseCheckBox13.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown13
        '
        Me.PageNumericUpDown13.Location = New System.Drawing.Point(249, 206)
        Me.PageNumericUpDown13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown13.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown13.Name = "PageNumericUpDown13"
        Me.PageNumericUpDown13.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown13.TabIndex = 36
        Me.PageNumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel12
        '
        Me.BusyLabel12.AutoSize = True
        Me.BusyLabel12.ForeColor = System.Drawing.Color.White
        Me.BusyLabel12.Location = New System.Drawing.Point(704, 164)
        Me.BusyLabel12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel12.Name = "BusyLabel12"
        Me.BusyLabel12.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel12.TabIndex = 29
        Me.BusyLabel12.Text = "●"
        Me.BusyLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel12
        '
        Me.NGLabel12.AutoSize = True
        Me.NGLabel12.ForeColor = System.Drawing.Color.White
        Me.NGLabel12.Location = New System.Drawing.Point(754, 164)
        Me.NGLabel12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel12.Name = "NGLabel12"
        Me.NGLabel12.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel12.TabIndex = 30
        Me.NGLabel12.Text = "●"
        Me.NGLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel12
        '
        Me.OKLabel12.AutoSize = True
        Me.OKLabel12.ForeColor = System.Drawing.Color.White
        Me.OKLabel12.Location = New System.Drawing.Point(806, 164)
        Me.OKLabel12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel12.Name = "OKLabel12"
        Me.OKLabel12.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel12.TabIndex = 31
        Me.OKLabel12.Text = "●"
        Me.OKLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel12
        '
        Me.ErrLabel12.AutoSize = True
        Me.ErrLabel12.ForeColor = System.Drawing.Color.White
        Me.ErrLabel12.Location = New System.Drawing.Point(856, 164)
        Me.ErrLabel12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel12.Name = "ErrLabel12"
        Me.ErrLabel12.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel12.TabIndex = 32
        Me.ErrLabel12.Text = "●"
        Me.ErrLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox12
        '
        Me.RxTextBox12.Location = New System.Drawing.Point(485, 160)
        Me.RxTextBox12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox12.Name = "RxTextBox12"
        Me.RxTextBox12.ReadOnly = True
        Me.RxTextBox12.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox12.TabIndex = 28
        '
        'TxTextBox12
        '
        Me.TxTextBox12.Location = New System.Drawing.Point(329, 160)
        Me.TxTextBox12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox12.Name = "TxTextBox12"
        Me.TxTextBox12.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox12.TabIndex = 27
        '
        'BoxLabel12
        '
        Me.BoxLabel12.AutoSize = True
        Me.BoxLabel12.Location = New System.Drawing.Point(46, 164)
        Me.BoxLabel12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel12.Name = "BoxLabel12"
        Me.BoxLabel12.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel12.TabIndex = 23
        Me.BoxLabel12.Text = "1"
        Me.BoxLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel12
        '
        Me.PortLabel12.AutoSize = True
        Me.PortLabel12.Location = New System.Drawing.Point(115, 164)
        Me.PortLabel12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel12.Name = "PortLabel12"
        Me.PortLabel12.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel12.TabIndex = 24
        Me.PortLabel12.Text = "2"
        Me.PortLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox12
        '
        Me.UseCheckBox12.AutoSize = True
        Me.UseCheckBox12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox12.Location = New System.Drawing.Point(184, 164)
        Me.UseCheckBox12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox12.Name = "UseCheckBox12"
        Me.UseCheckBox12.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox12.TabIndex = 25
        Me.UseCheckBox12.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown12
        '
        Me.PageNumericUpDown12.Location = New System.Drawing.Point(249, 160)
        Me.PageNumericUpDown12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown12.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown12.Name = "PageNumericUpDown12"
        Me.PageNumericUpDown12.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown12.TabIndex = 26
        Me.PageNumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel11
        '
        Me.BusyLabel11.AutoSize = True
        Me.BusyLabel11.ForeColor = System.Drawing.Color.White
        Me.BusyLabel11.Location = New System.Drawing.Point(704, 118)
        Me.BusyLabel11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel11.Name = "BusyLabel11"
        Me.BusyLabel11.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel11.TabIndex = 19
        Me.BusyLabel11.Text = "●"
        Me.BusyLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel11
        '
        Me.NGLabel11.AutoSize = True
        Me.NGLabel11.ForeColor = System.Drawing.Color.White
        Me.NGLabel11.Location = New System.Drawing.Point(754, 118)
        Me.NGLabel11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel11.Name = "NGLabel11"
        Me.NGLabel11.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel11.TabIndex = 20
        Me.NGLabel11.Text = "●"
        Me.NGLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel11
        '
        Me.OKLabel11.AutoSize = True
        Me.OKLabel11.ForeColor = System.Drawing.Color.White
        Me.OKLabel11.Location = New System.Drawing.Point(806, 118)
        Me.OKLabel11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel11.Name = "OKLabel11"
        Me.OKLabel11.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel11.TabIndex = 21
        Me.OKLabel11.Text = "●"
        Me.OKLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel11
        '
        Me.ErrLabel11.AutoSize = True
        Me.ErrLabel11.ForeColor = System.Drawing.Color.White
        Me.ErrLabel11.Location = New System.Drawing.Point(856, 118)
        Me.ErrLabel11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel11.Name = "ErrLabel11"
        Me.ErrLabel11.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel11.TabIndex = 22
        Me.ErrLabel11.Text = "●"
        Me.ErrLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox11
        '
        Me.RxTextBox11.Location = New System.Drawing.Point(485, 116)
        Me.RxTextBox11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox11.Name = "RxTextBox11"
        Me.RxTextBox11.ReadOnly = True
        Me.RxTextBox11.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox11.TabIndex = 18
        '
        'TxTextBox11
        '
        Me.TxTextBox11.Location = New System.Drawing.Point(329, 116)
        Me.TxTextBox11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox11.Name = "TxTextBox11"
        Me.TxTextBox11.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox11.TabIndex = 17
        '
        'BoxLabel11
        '
        Me.BoxLabel11.AutoSize = True
        Me.BoxLabel11.Location = New System.Drawing.Point(46, 118)
        Me.BoxLabel11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel11.Name = "BoxLabel11"
        Me.BoxLabel11.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel11.TabIndex = 13
        Me.BoxLabel11.Text = "1"
        Me.BoxLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel11
        '
        Me.PortLabel11.AutoSize = True
        Me.PortLabel11.Location = New System.Drawing.Point(115, 118)
        Me.PortLabel11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel11.Name = "PortLabel11"
        Me.PortLabel11.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel11.TabIndex = 14
        Me.PortLabel11.Text = "1"
        Me.PortLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox11
        '
        Me.UseCheckBox11.AutoSize = True
        Me.UseCheckBox11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox11.Location = New System.Drawing.Point(184, 118)
        Me.UseCheckBox11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox11.Name = "UseCheckBox11"
        Me.UseCheckBox11.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox11.TabIndex = 15
        Me.UseCheckBox11.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown11
        '
        Me.PageNumericUpDown11.Location = New System.Drawing.Point(249, 114)
        Me.PageNumericUpDown11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown11.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown11.Name = "PageNumericUpDown11"
        Me.PageNumericUpDown11.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown11.TabIndex = 16
        Me.PageNumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BoxLabel
        '
        Me.BoxLabel.AutoSize = True
        Me.BoxLabel.Location = New System.Drawing.Point(37, 28)
        Me.BoxLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel.Name = "BoxLabel"
        Me.BoxLabel.Size = New System.Drawing.Size(48, 24)
        Me.BoxLabel.TabIndex = 0
        Me.BoxLabel.Text = "Box"
        Me.BoxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(102, 28)
        Me.PortLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel.Name = "PortLabel"
        Me.PortLabel.Size = New System.Drawing.Size(53, 24)
        Me.PortLabel.TabIndex = 1
        Me.PortLabel.Text = "Port"
        Me.PortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PageLabel
        '
        Me.PageLabel.AutoSize = True
        Me.PageLabel.Location = New System.Drawing.Point(247, 28)
        Me.PageLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PageLabel.Name = "PageLabel"
        Me.PageLabel.Size = New System.Drawing.Size(59, 24)
        Me.PageLabel.TabIndex = 3
        Me.PageLabel.Text = "Page"
        Me.PageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel
        '
        Me.OKLabel.AutoSize = True
        Me.OKLabel.Location = New System.Drawing.Point(797, 28)
        Me.OKLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel.Name = "OKLabel"
        Me.OKLabel.Size = New System.Drawing.Size(41, 24)
        Me.OKLabel.TabIndex = 8
        Me.OKLabel.Text = "OK"
        Me.OKLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UseLabel
        '
        Me.UseLabel.AutoSize = True
        Me.UseLabel.Location = New System.Drawing.Point(176, 28)
        Me.UseLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.UseLabel.Name = "UseLabel"
        Me.UseLabel.Size = New System.Drawing.Size(48, 24)
        Me.UseLabel.TabIndex = 2
        Me.UseLabel.Text = "Use"
        Me.UseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel
        '
        Me.ErrLabel.AutoSize = True
        Me.ErrLabel.Location = New System.Drawing.Point(849, 28)
        Me.ErrLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel.Name = "ErrLabel"
        Me.ErrLabel.Size = New System.Drawing.Size(40, 24)
        Me.ErrLabel.TabIndex = 9
        Me.ErrLabel.Text = "Err"
        Me.ErrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel
        '
        Me.NGLabel.AutoSize = True
        Me.NGLabel.Location = New System.Drawing.Point(748, 28)
        Me.NGLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel.Name = "NGLabel"
        Me.NGLabel.Size = New System.Drawing.Size(41, 24)
        Me.NGLabel.TabIndex = 7
        Me.NGLabel.Text = "NG"
        Me.NGLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxLabel
        '
        Me.TxLabel.AutoSize = True
        Me.TxLabel.Location = New System.Drawing.Point(388, 28)
        Me.TxLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TxLabel.Name = "TxLabel"
        Me.TxLabel.Size = New System.Drawing.Size(35, 24)
        Me.TxLabel.TabIndex = 4
        Me.TxLabel.Text = "Tx"
        Me.TxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BusyLabel
        '
        Me.BusyLabel.AutoSize = True
        Me.BusyLabel.Location = New System.Drawing.Point(685, 28)
        Me.BusyLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel.Name = "BusyLabel"
        Me.BusyLabel.Size = New System.Drawing.Size(59, 24)
        Me.BusyLabel.TabIndex = 6
        Me.BusyLabel.Text = "Busy"
        Me.BusyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxLabel
        '
        Me.RxLabel.AutoSize = True
        Me.RxLabel.Location = New System.Drawing.Point(559, 28)
        Me.RxLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RxLabel.Name = "RxLabel"
        Me.RxLabel.Size = New System.Drawing.Size(36, 24)
        Me.RxLabel.TabIndex = 5
        Me.RxLabel.Text = "Rx"
        Me.RxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionCommandGroupBox
        '
        Me.OptionCommandGroupBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OptionCommandGroupBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.OptionCommandGroupBox.Controls.Add(Me.CommandSelectComboBox)
        Me.OptionCommandGroupBox.Controls.Add(Me.CommandSendButton)
        Me.OptionCommandGroupBox.Location = New System.Drawing.Point(30, 532)
        Me.OptionCommandGroupBox.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.OptionCommandGroupBox.Name = "OptionCommandGroupBox"
        Me.OptionCommandGroupBox.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.OptionCommandGroupBox.Size = New System.Drawing.Size(429, 168)
        Me.OptionCommandGroupBox.TabIndex = 2
        Me.OptionCommandGroupBox.TabStop = False
        Me.OptionCommandGroupBox.Text = "Option Command"
        '
        'GenericCommandGroupBox
        '
        Me.GenericCommandGroupBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GenericCommandGroupBox.Controls.Add(Me.AllWriteCommandButton)
        Me.GenericCommandGroupBox.Controls.Add(Me.InitializeCommandButton)
        Me.GenericCommandGroupBox.Location = New System.Drawing.Point(30, 268)
        Me.GenericCommandGroupBox.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GenericCommandGroupBox.Name = "GenericCommandGroupBox"
        Me.GenericCommandGroupBox.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GenericCommandGroupBox.Size = New System.Drawing.Size(429, 198)
        Me.GenericCommandGroupBox.TabIndex = 1
        Me.GenericCommandGroupBox.TabStop = False
        Me.GenericCommandGroupBox.Text = "Generic Command"
        '
        'AllWriteCommandButton
        '
        Me.AllWriteCommandButton.Location = New System.Drawing.Point(11, 112)
        Me.AllWriteCommandButton.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.AllWriteCommandButton.Name = "AllWriteCommandButton"
        Me.AllWriteCommandButton.Size = New System.Drawing.Size(403, 68)
        Me.AllWriteCommandButton.TabIndex = 1
        Me.AllWriteCommandButton.Text = "All Write (*1)"
        Me.AllWriteCommandButton.UseVisualStyleBackColor = True
        '
        'InitializeCommandButton
        '
        Me.InitializeCommandButton.Location = New System.Drawing.Point(11, 32)
        Me.InitializeCommandButton.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.InitializeCommandButton.Name = "InitializeCommandButton"
        Me.InitializeCommandButton.Size = New System.Drawing.Size(403, 68)
        Me.InitializeCommandButton.TabIndex = 0
        Me.InitializeCommandButton.Text = "Initialize"
        Me.InitializeCommandButton.UseVisualStyleBackColor = True
        '
        'PortGroupBox
        '
        Me.PortGroupBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PortGroupBox.Controls.Add(Me.PortSelectComboBox)
        Me.PortGroupBox.Controls.Add(Me.SearchPortButton)
        Me.PortGroupBox.Controls.Add(Me.PortConnectButton)
        Me.PortGroupBox.Controls.Add(Me.PortDisconnectButton)
        Me.PortGroupBox.Location = New System.Drawing.Point(30, 40)
        Me.PortGroupBox.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PortGroupBox.Name = "PortGroupBox"
        Me.PortGroupBox.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PortGroupBox.Size = New System.Drawing.Size(429, 194)
        Me.PortGroupBox.TabIndex = 0
        Me.PortGroupBox.TabStop = False
        Me.PortGroupBox.Text = "Port"
        '
        'RecievedMessagePanel
        '
        Me.RecievedMessagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.RecievedMessagePanel.Controls.Add(Me.RecievedClearButton)
        Me.RecievedMessagePanel.Controls.Add(Me.RecievedMessageTextBox)
        Me.RecievedMessagePanel.Controls.Add(Me.RecievedMessageLabel)
        Me.RecievedMessagePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecievedMessagePanel.Location = New System.Drawing.Point(1454, 434)
        Me.RecievedMessagePanel.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RecievedMessagePanel.Name = "RecievedMessagePanel"
        Me.RecievedMessagePanel.Size = New System.Drawing.Size(509, 466)
        Me.RecievedMessagePanel.TabIndex = 2
        '
        'RecievedClearButton
        '
        Me.RecievedClearButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecievedClearButton.Location = New System.Drawing.Point(323, 12)
        Me.RecievedClearButton.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.RecievedClearButton.Name = "RecievedClearButton"
        Me.RecievedClearButton.Size = New System.Drawing.Size(178, 46)
        Me.RecievedClearButton.TabIndex = 1
        Me.RecievedClearButton.Text = "Clear"
        Me.RecievedClearButton.UseVisualStyleBackColor = True
        '
        'RecievedMessageTextBox
        '
        Me.RecievedMessageTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecievedMessageTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RecievedMessageTextBox.Location = New System.Drawing.Point(-2, 66)
        Me.RecievedMessageTextBox.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RecievedMessageTextBox.Multiline = True
        Me.RecievedMessageTextBox.Name = "RecievedMessageTextBox"
        Me.RecievedMessageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RecievedMessageTextBox.Size = New System.Drawing.Size(509, 396)
        Me.RecievedMessageTextBox.TabIndex = 2
        '
        'RecievedMessageLabel
        '
        Me.RecievedMessageLabel.AutoSize = True
        Me.RecievedMessageLabel.Location = New System.Drawing.Point(7, 22)
        Me.RecievedMessageLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RecievedMessageLabel.Name = "RecievedMessageLabel"
        Me.RecievedMessageLabel.Size = New System.Drawing.Size(194, 24)
        Me.RecievedMessageLabel.TabIndex = 0
        Me.RecievedMessageLabel.Text = "Recieved Message"
        '
        'SentMessagePanel
        '
        Me.SentMessagePanel.BackColor = System.Drawing.SystemColors.Control
        Me.SentMessagePanel.Controls.Add(Me.SentClearButton)
        Me.SentMessagePanel.Controls.Add(Me.SentMessageTextBox)
        Me.SentMessagePanel.Controls.Add(Me.SentMessageLabel)
        Me.SentMessagePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SentMessagePanel.Location = New System.Drawing.Point(1454, 0)
        Me.SentMessagePanel.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.SentMessagePanel.Name = "SentMessagePanel"
        Me.SentMessagePanel.Size = New System.Drawing.Size(509, 434)
        Me.SentMessagePanel.TabIndex = 1
        '
        'SentClearButton
        '
        Me.SentClearButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SentClearButton.Location = New System.Drawing.Point(323, 12)
        Me.SentClearButton.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.SentClearButton.Name = "SentClearButton"
        Me.SentClearButton.Size = New System.Drawing.Size(178, 46)
        Me.SentClearButton.TabIndex = 1
        Me.SentClearButton.Text = "Clear"
        Me.SentClearButton.UseVisualStyleBackColor = True
        '
        'SentMessageTextBox
        '
        Me.SentMessageTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SentMessageTextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SentMessageTextBox.Location = New System.Drawing.Point(-2, 66)
        Me.SentMessageTextBox.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.SentMessageTextBox.Multiline = True
        Me.SentMessageTextBox.Name = "SentMessageTextBox"
        Me.SentMessageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SentMessageTextBox.Size = New System.Drawing.Size(509, 364)
        Me.SentMessageTextBox.TabIndex = 2
        '
        'SentMessageLabel
        '
        Me.SentMessageLabel.AutoSize = True
        Me.SentMessageLabel.Location = New System.Drawing.Point(7, 22)
        Me.SentMessageLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.SentMessageLabel.Name = "SentMessageLabel"
        Me.SentMessageLabel.Size = New System.Drawing.Size(149, 24)
        Me.SentMessageLabel.TabIndex = 0
        Me.SentMessageLabel.Text = "Sent Message"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(1454, 434)
        Me.Splitter1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(509, 4)
        Me.Splitter1.TabIndex = 61
        Me.Splitter1.TabStop = False
        '
        'ActivePort
        '
        Me.ActivePort.BaudRate = 38400
        Me.ActivePort.Handshake = System.IO.Ports.Handshake.RequestToSend
        '
        'GangSampleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1963, 900)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.RecievedMessagePanel)
        Me.Controls.Add(Me.SentMessagePanel)
        Me.Controls.Add(Me.MainPanel)
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.MinimumSize = New System.Drawing.Size(1967, 907)
        Me.Name = "GangSampleForm"
        Me.Text = "GangHostSample"
        Me.MainPanel.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ParamNumericUpDown,System.ComponentModel.ISupportInitialize).EndInit
        Me.TablePanel.ResumeLayout(False)
        Me.TablePanel.PerformLayout()
        CType(Me.PageNumericUpDown34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown84,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown83,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown82,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown81,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown73,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown72,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown71,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown63,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDownAll,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PageNumericUpDown11,System.ComponentModel.ISupportInitialize).EndInit
        Me.OptionCommandGroupBox.ResumeLayout(false)
        Me.GenericCommandGroupBox.ResumeLayout(false)
        Me.PortGroupBox.ResumeLayout(false)
        Me.RecievedMessagePanel.ResumeLayout(false)
        Me.RecievedMessagePanel.PerformLayout
        Me.SentMessagePanel.ResumeLayout(false)
        Me.SentMessagePanel.PerformLayout
        Me.ResumeLayout(false)

End Sub
End Class
