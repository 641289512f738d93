Partial Class GangSampleForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'NGLabel53
        '
        Me.NGLabel53.Location = New System.Drawing.Point(754, 968)
        Me.NGLabel53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel53.Name = "NGLabel53"
        Me.NGLabel53.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel53.TabIndex = 201
        Me.NGLabel53.Text = "●"
        Me.NGLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel53
        '
        Me.OKLabel53.AutoSize = True
        Me.OKLabel53.ForeColor = System.Drawing.Color.White
        Me.OKLabel53.Location = New System.Drawing.Point(806, 968)
        Me.OKLabel53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel53.Name = "OKLabel53"
        Me.OKLabel53.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel53.TabIndex = 202
        Me.OKLabel53.Text = "●"
        Me.OKLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel53
        '
        Me.ErrLabel53.AutoSize = True
        Me.ErrLabel53.ForeColor = System.Drawing.Color.White
        Me.ErrLabel53.Location = New System.Drawing.Point(856, 968)
        Me.ErrLabel53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel53.Name = "ErrLabel53"
        Me.ErrLabel53.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel53.TabIndex = 203
        Me.ErrLabel53.Text = "●"
        Me.ErrLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox53
        '
        Me.RxTextBox53.Location = New System.Drawing.Point(485, 964)
        Me.RxTextBox53.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox53.Name = "RxTextBox53"
        Me.RxTextBox53.ReadOnly = True
        Me.RxTextBox53.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox53.TabIndex = 199
        '
        'TxTextBox53
        '
        Me.TxTextBox53.Location = New System.Drawing.Point(329, 964)
        Me.TxTextBox53.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox53.Name = "TxTextBox53"
        Me.TxTextBox53.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox53.TabIndex = 198
        '
        'BoxLabel53
        '
        Me.BoxLabel53.AutoSize = True
        Me.BoxLabel53.Location = New System.Drawing.Point(46, 970)
        Me.BoxLabel53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel53.Name = "BoxLabel53"
        Me.BoxLabel53.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel53.TabIndex = 194
        Me.BoxLabel53.Text = "5"
        Me.BoxLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel53
        '
        Me.PortLabel53.AutoSize = True
        Me.PortLabel53.Location = New System.Drawing.Point(115, 970)
        Me.PortLabel53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel53.Name = "PortLabel53"
        Me.PortLabel53.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel53.TabIndex = 195
        Me.PortLabel53.Text = "3"
        Me.PortLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox53
        '
        Me.UseCheckBox53.AutoSize = True
        Me.UseCheckBox53.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox53.Location = New System.Drawing.Point(184, 970)
        Me.UseCheckBox53.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox53.Name = "UseCheckBox53"
        Me.UseCheckBox53.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox53.TabIndex = 196
        Me.UseCheckBox53.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown53
        '
        Me.PageNumericUpDown53.Location = New System.Drawing.Point(249, 966)
        Me.PageNumericUpDown53.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown53.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown53.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown53.Name = "PageNumericUpDown53"
        Me.PageNumericUpDown53.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown53.TabIndex = 197
        Me.PageNumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown53.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel52
        '
        Me.BusyLabel52.AutoSize = True
        Me.BusyLabel52.ForeColor = System.Drawing.Color.White
        Me.BusyLabel52.Location = New System.Drawing.Point(704, 924)
        Me.BusyLabel52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel52.Name = "BusyLabel52"
        Me.BusyLabel52.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel52.TabIndex = 190
        Me.BusyLabel52.Text = "●"
        Me.BusyLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel52
        '
        Me.NGLabel52.AutoSize = True
        Me.NGLabel52.ForeColor = System.Drawing.Color.White
        Me.NGLabel52.Location = New System.Drawing.Point(754, 924)
        Me.NGLabel52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel52.Name = "NGLabel52"
        Me.NGLabel52.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel52.TabIndex = 191
        Me.NGLabel52.Text = "●"
        Me.NGLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel52
        '
        Me.OKLabel52.AutoSize = True
        Me.OKLabel52.ForeColor = System.Drawing.Color.White
        Me.OKLabel52.Location = New System.Drawing.Point(806, 924)
        Me.OKLabel52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel52.Name = "OKLabel52"
        Me.OKLabel52.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel52.TabIndex = 192
        Me.OKLabel52.Text = "●"
        Me.OKLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel52
        '
        Me.ErrLabel52.AutoSize = True
        Me.ErrLabel52.ForeColor = System.Drawing.Color.White
        Me.ErrLabel52.Location = New System.Drawing.Point(856, 924)
        Me.ErrLabel52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel52.Name = "ErrLabel52"
        Me.ErrLabel52.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel52.TabIndex = 193
        Me.ErrLabel52.Text = "●"
        Me.ErrLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox52
        '
        Me.RxTextBox52.Location = New System.Drawing.Point(485, 920)
        Me.RxTextBox52.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox52.Name = "RxTextBox52"
        Me.RxTextBox52.ReadOnly = True
        Me.RxTextBox52.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox52.TabIndex = 189
        '
        'TxTextBox52
        '
        Me.TxTextBox52.Location = New System.Drawing.Point(329, 920)
        Me.TxTextBox52.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox52.Name = "TxTextBox52"
        Me.TxTextBox52.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox52.TabIndex = 188
        '
        'BoxLabel52
        '
        Me.BoxLabel52.AutoSize = True
        Me.BoxLabel52.Location = New System.Drawing.Point(46, 924)
        Me.BoxLabel52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel52.Name = "BoxLabel52"
        Me.BoxLabel52.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel52.TabIndex = 184
        Me.BoxLabel52.Text = "5"
        Me.BoxLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel52
        '
        Me.PortLabel52.AutoSize = True
        Me.PortLabel52.Location = New System.Drawing.Point(115, 924)
        Me.PortLabel52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel52.Name = "PortLabel52"
        Me.PortLabel52.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel52.TabIndex = 185
        Me.PortLabel52.Text = "2"
        Me.PortLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox52
        '
        Me.UseCheckBox52.AutoSize = True
        Me.UseCheckBox52.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox52.Location = New System.Drawing.Point(184, 924)
        Me.UseCheckBox52.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox52.Name = "UseCheckBox52"
        Me.UseCheckBox52.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox52.TabIndex = 186
        Me.UseCheckBox52.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown52
        '
        Me.PageNumericUpDown52.Location = New System.Drawing.Point(249, 920)
        Me.PageNumericUpDown52.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown52.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown52.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown52.Name = "PageNumericUpDown52"
        Me.PageNumericUpDown52.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown52.TabIndex = 187
        Me.PageNumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown52.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel51
        '
        Me.BusyLabel51.AutoSize = True
        Me.BusyLabel51.ForeColor = System.Drawing.Color.White
        Me.BusyLabel51.Location = New System.Drawing.Point(704, 878)
        Me.BusyLabel51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel51.Name = "BusyLabel51"
        Me.BusyLabel51.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel51.TabIndex = 180
        Me.BusyLabel51.Text = "●"
        Me.BusyLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel51
        '
        Me.NGLabel51.AutoSize = True
        Me.NGLabel51.ForeColor = System.Drawing.Color.White
        Me.NGLabel51.Location = New System.Drawing.Point(754, 878)
        Me.NGLabel51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel51.Name = "NGLabel51"
        Me.NGLabel51.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel51.TabIndex = 181
        Me.NGLabel51.Text = "●"
        Me.NGLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel51
        '
        Me.OKLabel51.AutoSize = True
        Me.OKLabel51.ForeColor = System.Drawing.Color.White
        Me.OKLabel51.Location = New System.Drawing.Point(806, 878)
        Me.OKLabel51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel51.Name = "OKLabel51"
        Me.OKLabel51.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel51.TabIndex = 182
        Me.OKLabel51.Text = "●"
        Me.OKLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel51
        '
        Me.ErrLabel51.AutoSize = True
        Me.ErrLabel51.ForeColor = System.Drawing.Color.White
        Me.ErrLabel51.Location = New System.Drawing.Point(856, 878)
        Me.ErrLabel51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel51.Name = "ErrLabel51"
        Me.ErrLabel51.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel51.TabIndex = 183
        Me.ErrLabel51.Text = "●"
        Me.ErrLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox51
        '
        Me.RxTextBox51.Location = New System.Drawing.Point(485, 876)
        Me.RxTextBox51.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox51.Name = "RxTextBox51"
        Me.RxTextBox51.ReadOnly = True
        Me.RxTextBox51.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox51.TabIndex = 179
        '
        'TxTextBox51
        '
        Me.TxTextBox51.Location = New System.Drawing.Point(329, 876)
        Me.TxTextBox51.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox51.Name = "TxTextBox51"
        Me.TxTextBox51.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox51.TabIndex = 178
        '
        'BoxLabel51
        '
        Me.BoxLabel51.AutoSize = True
        Me.BoxLabel51.Location = New System.Drawing.Point(46, 880)
        Me.BoxLabel51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel51.Name = "BoxLabel51"
        Me.BoxLabel51.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel51.TabIndex = 174
        Me.BoxLabel51.Text = "5"
        Me.BoxLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel51
        '
        Me.PortLabel51.AutoSize = True
        Me.PortLabel51.Location = New System.Drawing.Point(115, 880)
        Me.PortLabel51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel51.Name = "PortLabel51"
        Me.PortLabel51.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel51.TabIndex = 175
        Me.PortLabel51.Text = "1"
        Me.PortLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox51
        '
        Me.UseCheckBox51.AutoSize = True
        Me.UseCheckBox51.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox51.Location = New System.Drawing.Point(184, 880)
        Me.UseCheckBox51.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox51.Name = "UseCheckBox51"
        Me.UseCheckBox51.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox51.TabIndex = 176
        Me.UseCheckBox51.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown51
        '
        Me.PageNumericUpDown51.Location = New System.Drawing.Point(249, 876)
        Me.PageNumericUpDown51.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown51.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown51.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown51.Name = "PageNumericUpDown51"
        Me.PageNumericUpDown51.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown51.TabIndex = 177
        Me.PageNumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown51.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel44
        '
        Me.BusyLabel44.AutoSize = True
        Me.BusyLabel44.ForeColor = System.Drawing.Color.White
        Me.BusyLabel44.Location = New System.Drawing.Point(704, 824)
        Me.BusyLabel44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel44.Name = "BusyLabel44"
        Me.BusyLabel44.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel44.TabIndex = 170
        Me.BusyLabel44.Text = "●"
        Me.BusyLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel44
        '
        Me.NGLabel44.AutoSize = True
        Me.NGLabel44.ForeColor = System.Drawing.Color.White
        Me.NGLabel44.Location = New System.Drawing.Point(754, 824)
        Me.NGLabel44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel44.Name = "NGLabel44"
        Me.NGLabel44.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel44.TabIndex = 171
        Me.NGLabel44.Text = "●"
        Me.NGLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel44
        '
        Me.OKLabel44.AutoSize = True
        Me.OKLabel44.ForeColor = System.Drawing.Color.White
        Me.OKLabel44.Location = New System.Drawing.Point(806, 824)
        Me.OKLabel44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel44.Name = "OKLabel44"
        Me.OKLabel44.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel44.TabIndex = 172
        Me.OKLabel44.Text = "●"
        Me.OKLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel44
        '
        Me.ErrLabel44.AutoSize = True
        Me.ErrLabel44.ForeColor = System.Drawing.Color.White
        Me.ErrLabel44.Location = New System.Drawing.Point(856, 824)
        Me.ErrLabel44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel44.Name = "ErrLabel44"
        Me.ErrLabel44.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel44.TabIndex = 173
        Me.ErrLabel44.Text = "●"
        Me.ErrLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox44
        '
        Me.RxTextBox44.Location = New System.Drawing.Point(485, 820)
        Me.RxTextBox44.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox44.Name = "RxTextBox44"
        Me.RxTextBox44.ReadOnly = True
        Me.RxTextBox44.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox44.TabIndex = 169
        '
        'TxTextBox44
        '
        Me.TxTextBox44.Location = New System.Drawing.Point(329, 820)
        Me.TxTextBox44.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox44.Name = "TxTextBox44"
        Me.TxTextBox44.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox44.TabIndex = 168
        '
        'BoxLabel44
        '
        Me.BoxLabel44.AutoSize = True
        Me.BoxLabel44.Location = New System.Drawing.Point(46, 824)
        Me.BoxLabel44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel44.Name = "BoxLabel44"
        Me.BoxLabel44.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel44.TabIndex = 164
        Me.BoxLabel44.Text = "4"
        Me.BoxLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel44
        '
        Me.PortLabel44.AutoSize = True
        Me.PortLabel44.Location = New System.Drawing.Point(115, 824)
        Me.PortLabel44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel44.Name = "PortLabel44"
        Me.PortLabel44.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel44.TabIndex = 165
        Me.PortLabel44.Text = "4"
        Me.PortLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox44
        '
        Me.UseCheckBox44.AutoSize = True
        Me.UseCheckBox44.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox44.Location = New System.Drawing.Point(184, 824)
        Me.UseCheckBox44.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox44.Name = "UseCheckBox44"
        Me.UseCheckBox44.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox44.TabIndex = 166
        Me.UseCheckBox44.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown44
        '
        Me.PageNumericUpDown44.Location = New System.Drawing.Point(249, 820)
        Me.PageNumericUpDown44.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown44.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown44.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown44.Name = "PageNumericUpDown44"
        Me.PageNumericUpDown44.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown44.TabIndex = 167
        Me.PageNumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown44.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel43
        '
        Me.BusyLabel43.AutoSize = True
        Me.BusyLabel43.ForeColor = System.Drawing.Color.White
        Me.BusyLabel43.Location = New System.Drawing.Point(704, 778)
        Me.BusyLabel43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel43.Name = "BusyLabel43"
        Me.BusyLabel43.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel43.TabIndex = 160
        Me.BusyLabel43.Text = "●"
        Me.BusyLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel43
        '
        Me.NGLabel43.AutoSize = True
        Me.NGLabel43.ForeColor = System.Drawing.Color.White
        Me.NGLabel43.Location = New System.Drawing.Point(754, 778)
        Me.NGLabel43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel43.Name = "NGLabel43"
        Me.NGLabel43.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel43.TabIndex = 161
        Me.NGLabel43.Text = "●"
        Me.NGLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel43
        '
        Me.OKLabel43.AutoSize = True
        Me.OKLabel43.ForeColor = System.Drawing.Color.White
        Me.OKLabel43.Location = New System.Drawing.Point(806, 778)
        Me.OKLabel43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel43.Name = "OKLabel43"
        Me.OKLabel43.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel43.TabIndex = 162
        Me.OKLabel43.Text = "●"
        Me.OKLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel43
        '
        Me.ErrLabel43.AutoSize = True
        Me.ErrLabel43.ForeColor = System.Drawing.Color.White
        Me.ErrLabel43.Location = New System.Drawing.Point(856, 778)
        Me.ErrLabel43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel43.Name = "ErrLabel43"
        Me.ErrLabel43.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel43.TabIndex = 163
        Me.ErrLabel43.Text = "●"
        Me.ErrLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox43
        '
        Me.RxTextBox43.Location = New System.Drawing.Point(485, 776)
        Me.RxTextBox43.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox43.Name = "RxTextBox43"
        Me.RxTextBox43.ReadOnly = True
        Me.RxTextBox43.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox43.TabIndex = 159
        '
        'TxTextBox43
        '
        Me.TxTextBox43.Location = New System.Drawing.Point(329, 776)
        Me.TxTextBox43.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox43.Name = "TxTextBox43"
        Me.TxTextBox43.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox43.TabIndex = 158
        '
        'BoxLabel43
        '
        Me.BoxLabel43.AutoSize = True
        Me.BoxLabel43.Location = New System.Drawing.Point(46, 780)
        Me.BoxLabel43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel43.Name = "BoxLabel43"
        Me.BoxLabel43.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel43.TabIndex = 154
        Me.BoxLabel43.Text = "4"
        Me.BoxLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel43
        '
        Me.PortLabel43.AutoSize = True
        Me.PortLabel43.Location = New System.Drawing.Point(115, 780)
        Me.PortLabel43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel43.Name = "PortLabel43"
        Me.PortLabel43.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel43.TabIndex = 155
        Me.PortLabel43.Text = "3"
        Me.PortLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox43
        '
        Me.UseCheckBox43.AutoSize = True
        Me.UseCheckBox43.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox43.Location = New System.Drawing.Point(184, 780)
        Me.UseCheckBox43.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox43.Name = "UseCheckBox43"
        Me.UseCheckBox43.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox43.TabIndex = 156
        Me.UseCheckBox43.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown43
        '
        Me.PageNumericUpDown43.Location = New System.Drawing.Point(249, 776)
        Me.PageNumericUpDown43.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown43.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown43.Name = "PageNumericUpDown43"
        Me.PageNumericUpDown43.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown43.TabIndex = 157
        Me.PageNumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown43.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel42
        '
        Me.BusyLabel42.AutoSize = True
        Me.BusyLabel42.ForeColor = System.Drawing.Color.White
        Me.BusyLabel42.Location = New System.Drawing.Point(704, 732)
        Me.BusyLabel42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel42.Name = "BusyLabel42"
        Me.BusyLabel42.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel42.TabIndex = 150
        Me.BusyLabel42.Text = "●"
        Me.BusyLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel42
        '
        Me.NGLabel42.AutoSize = True
        Me.NGLabel42.ForeColor = System.Drawing.Color.White
        Me.NGLabel42.Location = New System.Drawing.Point(754, 732)
        Me.NGLabel42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel42.Name = "NGLabel42"
        Me.NGLabel42.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel42.TabIndex = 151
        Me.NGLabel42.Text = "●"
        Me.NGLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel42
        '
        Me.OKLabel42.AutoSize = True
        Me.OKLabel42.ForeColor = System.Drawing.Color.White
        Me.OKLabel42.Location = New System.Drawing.Point(806, 732)
        Me.OKLabel42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel42.Name = "OKLabel42"
        Me.OKLabel42.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel42.TabIndex = 152
        Me.OKLabel42.Text = "●"
        Me.OKLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel42
        '
        Me.ErrLabel42.AutoSize = True
        Me.ErrLabel42.ForeColor = System.Drawing.Color.White
        Me.ErrLabel42.Location = New System.Drawing.Point(856, 732)
        Me.ErrLabel42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel42.Name = "ErrLabel42"
        Me.ErrLabel42.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel42.TabIndex = 153
        Me.ErrLabel42.Text = "●"
        Me.ErrLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox42
        '
        Me.RxTextBox42.Location = New System.Drawing.Point(485, 730)
        Me.RxTextBox42.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox42.Name = "RxTextBox42"
        Me.RxTextBox42.ReadOnly = True
        Me.RxTextBox42.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox42.TabIndex = 149
        '
        'TxTextBox42
        '
        Me.TxTextBox42.Location = New System.Drawing.Point(329, 730)
        Me.TxTextBox42.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox42.Name = "TxTextBox42"
        Me.TxTextBox42.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox42.TabIndex = 148
        '
        'BoxLabel42
        '
        Me.BoxLabel42.AutoSize = True
        Me.BoxLabel42.Location = New System.Drawing.Point(46, 736)
        Me.BoxLabel42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel42.Name = "BoxLabel42"
        Me.BoxLabel42.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel42.TabIndex = 144
        Me.BoxLabel42.Text = "4"
        Me.BoxLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel42
        '
        Me.PortLabel42.AutoSize = True
        Me.PortLabel42.Location = New System.Drawing.Point(115, 736)
        Me.PortLabel42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel42.Name = "PortLabel42"
        Me.PortLabel42.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel42.TabIndex = 145
        Me.PortLabel42.Text = "2"
        Me.PortLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox42
        '
        Me.UseCheckBox42.AutoSize = True
        Me.UseCheckBox42.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox42.Location = New System.Drawing.Point(184, 736)
        Me.UseCheckBox42.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox42.Name = "UseCheckBox42"
        Me.UseCheckBox42.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox42.TabIndex = 146
        Me.UseCheckBox42.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown42
        '
        Me.PageNumericUpDown42.Location = New System.Drawing.Point(249, 732)
        Me.PageNumericUpDown42.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown42.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown42.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown42.Name = "PageNumericUpDown42"
        Me.PageNumericUpDown42.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown42.TabIndex = 147
        Me.PageNumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown42.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel41
        '
        Me.BusyLabel41.AutoSize = True
        Me.BusyLabel41.ForeColor = System.Drawing.Color.White
        Me.BusyLabel41.Location = New System.Drawing.Point(704, 688)
        Me.BusyLabel41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel41.Name = "BusyLabel41"
        Me.BusyLabel41.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel41.TabIndex = 140
        Me.BusyLabel41.Text = "●"
        Me.BusyLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel41
        '
        Me.NGLabel41.AutoSize = True
        Me.NGLabel41.ForeColor = System.Drawing.Color.White
        Me.NGLabel41.Location = New System.Drawing.Point(754, 688)
        Me.NGLabel41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel41.Name = "NGLabel41"
        Me.NGLabel41.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel41.TabIndex = 141
        Me.NGLabel41.Text = "●"
        Me.NGLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel41
        '
        Me.OKLabel41.AutoSize = True
        Me.OKLabel41.ForeColor = System.Drawing.Color.White
        Me.OKLabel41.Location = New System.Drawing.Point(806, 688)
        Me.OKLabel41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel41.Name = "OKLabel41"
        Me.OKLabel41.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel41.TabIndex = 142
        Me.OKLabel41.Text = "●"
        Me.OKLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel41
        '
        Me.ErrLabel41.AutoSize = True
        Me.ErrLabel41.ForeColor = System.Drawing.Color.White
        Me.ErrLabel41.Location = New System.Drawing.Point(856, 688)
        Me.ErrLabel41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel41.Name = "ErrLabel41"
        Me.ErrLabel41.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel41.TabIndex = 143
        Me.ErrLabel41.Text = "●"
        Me.ErrLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox41
        '
        Me.RxTextBox41.Location = New System.Drawing.Point(485, 684)
        Me.RxTextBox41.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox41.Name = "RxTextBox41"
        Me.RxTextBox41.ReadOnly = True
        Me.RxTextBox41.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox41.TabIndex = 139
        '
        'TxTextBox41
        '
        Me.TxTextBox41.Location = New System.Drawing.Point(329, 684)
        Me.TxTextBox41.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox41.Name = "TxTextBox41"
        Me.TxTextBox41.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox41.TabIndex = 138
        '
        'BoxLabel41
        '
        Me.BoxLabel41.AutoSize = True
        Me.BoxLabel41.Location = New System.Drawing.Point(46, 690)
        Me.BoxLabel41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel41.Name = "BoxLabel41"
        Me.BoxLabel41.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel41.TabIndex = 134
        Me.BoxLabel41.Text = "4"
        Me.BoxLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel41
        '
        Me.PortLabel41.AutoSize = True
        Me.PortLabel41.Location = New System.Drawing.Point(115, 690)
        Me.PortLabel41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel41.Name = "PortLabel41"
        Me.PortLabel41.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel41.TabIndex = 135
        Me.PortLabel41.Text = "1"
        Me.PortLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox41
        '
        Me.UseCheckBox41.AutoSize = True
        Me.UseCheckBox41.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox41.Location = New System.Drawing.Point(184, 690)
        Me.UseCheckBox41.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox41.Name = "UseCheckBox41"
        Me.UseCheckBox41.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox41.TabIndex = 136
        Me.UseCheckBox41.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown41
        '
        Me.PageNumericUpDown41.Location = New System.Drawing.Point(249, 686)
        Me.PageNumericUpDown41.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown41.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown41.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown41.Name = "PageNumericUpDown41"
        Me.PageNumericUpDown41.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown41.TabIndex = 137
        Me.PageNumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown41.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel34
        '
        Me.BusyLabel34.AutoSize = True
        Me.BusyLabel34.ForeColor = System.Drawing.Color.White
        Me.BusyLabel34.Location = New System.Drawing.Point(704, 632)
        Me.BusyLabel34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel34.Name = "BusyLabel34"
        Me.BusyLabel34.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel34.TabIndex = 130
        Me.BusyLabel34.Text = "●"
        Me.BusyLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel34
        '
        Me.NGLabel34.AutoSize = True
        Me.NGLabel34.ForeColor = System.Drawing.Color.White
        Me.NGLabel34.Location = New System.Drawing.Point(754, 632)
        Me.NGLabel34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel34.Name = "NGLabel34"
        Me.NGLabel34.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel34.TabIndex = 131
        Me.NGLabel34.Text = "●"
        Me.NGLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel34
        '
        Me.OKLabel34.AutoSize = True
        Me.OKLabel34.ForeColor = System.Drawing.Color.White
        Me.OKLabel34.Location = New System.Drawing.Point(806, 632)
        Me.OKLabel34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel34.Name = "OKLabel34"
        Me.OKLabel34.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel34.TabIndex = 132
        Me.OKLabel34.Text = "●"
        Me.OKLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel34
        '
        Me.ErrLabel34.AutoSize = True
        Me.ErrLabel34.ForeColor = System.Drawing.Color.White
        Me.ErrLabel34.Location = New System.Drawing.Point(856, 632)
        Me.ErrLabel34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel34.Name = "ErrLabel34"
        Me.ErrLabel34.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel34.TabIndex = 133
        Me.ErrLabel34.Text = "●"
        Me.ErrLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox34
        '
        Me.RxTextBox34.Location = New System.Drawing.Point(485, 630)
        Me.RxTextBox34.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox34.Name = "RxTextBox34"
        Me.RxTextBox34.ReadOnly = True
        Me.RxTextBox34.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox34.TabIndex = 129
        '
        'TxTextBox34
        '
        Me.TxTextBox34.Location = New System.Drawing.Point(329, 630)
        Me.TxTextBox34.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox34.Name = "TxTextBox34"
        Me.TxTextBox34.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox34.TabIndex = 128
        '
        'BoxLabel34
        '
        Me.BoxLabel34.AutoSize = True
        Me.BoxLabel34.Location = New System.Drawing.Point(46, 636)
        Me.BoxLabel34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel34.Name = "BoxLabel34"
        Me.BoxLabel34.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel34.TabIndex = 124
        Me.BoxLabel34.Text = "3"
        Me.BoxLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel34
        '
        Me.PortLabel34.AutoSize = True
        Me.PortLabel34.Location = New System.Drawing.Point(115, 636)
        Me.PortLabel34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel34.Name = "PortLabel34"
        Me.PortLabel34.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel34.TabIndex = 125
        Me.PortLabel34.Text = "4"
        Me.PortLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox34
        '
        Me.UseCheckBox34.AutoSize = True
        Me.UseCheckBox34.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox34.Location = New System.Drawing.Point(184, 636)
        Me.UseCheckBox34.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox34.Name = "UseCheckBox34"
        Me.UseCheckBox34.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox34.TabIndex = 126
        Me.UseCheckBox34.UseVisualStyleBackColor = True
        '
        'BusyLabel33
        '
        Me.BusyLabel33.AutoSize = True
        Me.BusyLabel33.ForeColor = System.Drawing.Color.White
        Me.BusyLabel33.Location = New System.Drawing.Point(704, 588)
        Me.BusyLabel33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel33.Name = "BusyLabel33"
        Me.BusyLabel33.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel33.TabIndex = 120
        Me.BusyLabel33.Text = "●"
        Me.BusyLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel33
        '
        Me.NGLabel33.AutoSize = True
        Me.NGLabel33.ForeColor = System.Drawing.Color.White
        Me.NGLabel33.Location = New System.Drawing.Point(754, 588)
        Me.NGLabel33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel33.Name = "NGLabel33"
        Me.NGLabel33.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel33.TabIndex = 121
        Me.NGLabel33.Text = "●"
        Me.NGLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel33
        '
        Me.OKLabel33.AutoSize = True
        Me.OKLabel33.ForeColor = System.Drawing.Color.White
        Me.OKLabel33.Location = New System.Drawing.Point(806, 588)
        Me.OKLabel33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel33.Name = "OKLabel33"
        Me.OKLabel33.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel33.TabIndex = 122
        Me.OKLabel33.Text = "●"
        Me.OKLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel33
        '
        Me.ErrLabel33.AutoSize = True
        Me.ErrLabel33.ForeColor = System.Drawing.Color.White
        Me.ErrLabel33.Location = New System.Drawing.Point(856, 588)
        Me.ErrLabel33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel33.Name = "ErrLabel33"
        Me.ErrLabel33.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel33.TabIndex = 123
        Me.ErrLabel33.Text = "●"
        Me.ErrLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox33
        '
        Me.RxTextBox33.Location = New System.Drawing.Point(485, 584)
        Me.RxTextBox33.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox33.Name = "RxTextBox33"
        Me.RxTextBox33.ReadOnly = True
        Me.RxTextBox33.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox33.TabIndex = 119
        '
        'TxTextBox33
        '
        Me.TxTextBox33.Location = New System.Drawing.Point(329, 584)
        Me.TxTextBox33.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox33.Name = "TxTextBox33"
        Me.TxTextBox33.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox33.TabIndex = 118
        '
        'BoxLabel33
        '
        Me.BoxLabel33.AutoSize = True
        Me.BoxLabel33.Location = New System.Drawing.Point(46, 590)
        Me.BoxLabel33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel33.Name = "BoxLabel33"
        Me.BoxLabel33.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel33.TabIndex = 114
        Me.BoxLabel33.Text = "3"
        Me.BoxLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel33
        '
        Me.PortLabel33.AutoSize = True
        Me.PortLabel33.Location = New System.Drawing.Point(115, 590)
        Me.PortLabel33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel33.Name = "PortLabel33"
        Me.PortLabel33.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel33.TabIndex = 115
        Me.PortLabel33.Text = "3"
        Me.PortLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox33
        '
        Me.UseCheckBox33.AutoSize = True
        Me.UseCheckBox33.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox33.Location = New System.Drawing.Point(184, 590)
        Me.UseCheckBox33.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox33.Name = "UseCheckBox33"
        Me.UseCheckBox33.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox33.TabIndex = 116
        Me.UseCheckBox33.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown33
        '
        Me.PageNumericUpDown33.Location = New System.Drawing.Point(249, 586)
        Me.PageNumericUpDown33.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown33.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown33.Name = "PageNumericUpDown33"
        Me.PageNumericUpDown33.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown33.TabIndex = 117
        Me.PageNumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown33.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel32
        '
        Me.BusyLabel32.AutoSize = True
        Me.BusyLabel32.ForeColor = System.Drawing.Color.White
        Me.BusyLabel32.Location = New System.Drawing.Point(704, 544)
        Me.BusyLabel32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel32.Name = "BusyLabel32"
        Me.BusyLabel32.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel32.TabIndex = 110
        Me.BusyLabel32.Text = "●"
        Me.BusyLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel32
        '
        Me.NGLabel32.AutoSize = True
        Me.NGLabel32.ForeColor = System.Drawing.Color.White
        Me.NGLabel32.Location = New System.Drawing.Point(754, 544)
        Me.NGLabel32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel32.Name = "NGLabel32"
        Me.NGLabel32.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel32.TabIndex = 111
        Me.NGLabel32.Text = "●"
        Me.NGLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel32
        '
        Me.OKLabel32.AutoSize = True
        Me.OKLabel32.ForeColor = System.Drawing.Color.White
        Me.OKLabel32.Location = New System.Drawing.Point(806, 544)
        Me.OKLabel32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel32.Name = "OKLabel32"
        Me.OKLabel32.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel32.TabIndex = 112
        Me.OKLabel32.Text = "●"
        Me.OKLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel32
        '
        Me.ErrLabel32.AutoSize = True
        Me.ErrLabel32.ForeColor = System.Drawing.Color.White
        Me.ErrLabel32.Location = New System.Drawing.Point(856, 544)
        Me.ErrLabel32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel32.Name = "ErrLabel32"
        Me.ErrLabel32.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel32.TabIndex = 113
        Me.ErrLabel32.Text = "●"
        Me.ErrLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox32
        '
        Me.RxTextBox32.Location = New System.Drawing.Point(485, 540)
        Me.RxTextBox32.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox32.Name = "RxTextBox32"
        Me.RxTextBox32.ReadOnly = True
        Me.RxTextBox32.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox32.TabIndex = 108
        '
        'TxTextBox32
        '
        Me.TxTextBox32.Location = New System.Drawing.Point(329, 540)
        Me.TxTextBox32.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox32.Name = "TxTextBox32"
        Me.TxTextBox32.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox32.TabIndex = 107
        '
        'BoxLabel32
        '
        Me.BoxLabel32.AutoSize = True
        Me.BoxLabel32.Location = New System.Drawing.Point(46, 544)
        Me.BoxLabel32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel32.Name = "BoxLabel32"
        Me.BoxLabel32.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel32.TabIndex = 103
        Me.BoxLabel32.Text = "3"
        Me.BoxLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel32
        '
        Me.PortLabel32.AutoSize = True
        Me.PortLabel32.Location = New System.Drawing.Point(115, 544)
        Me.PortLabel32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel32.Name = "PortLabel32"
        Me.PortLabel32.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel32.TabIndex = 104
        Me.PortLabel32.Text = "2"
        Me.PortLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox32
        '
        Me.UseCheckBox32.AutoSize = True
        Me.UseCheckBox32.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox32.Location = New System.Drawing.Point(184, 544)
        Me.UseCheckBox32.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox32.Name = "UseCheckBox32"
        Me.UseCheckBox32.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox32.TabIndex = 105
        Me.UseCheckBox32.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown32
        '
        Me.PageNumericUpDown32.Location = New System.Drawing.Point(249, 540)
        Me.PageNumericUpDown32.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown32.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown32.Name = "PageNumericUpDown32"
        Me.PageNumericUpDown32.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown32.TabIndex = 106
        Me.PageNumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown32.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel31
        '
        Me.BusyLabel31.AutoSize = True
        Me.BusyLabel31.ForeColor = System.Drawing.Color.White
        Me.BusyLabel31.Location = New System.Drawing.Point(704, 498)
        Me.BusyLabel31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel31.Name = "BusyLabel31"
        Me.BusyLabel31.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel31.TabIndex = 99
        Me.BusyLabel31.Text = "●"
        Me.BusyLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel31
        '
        Me.NGLabel31.AutoSize = True
        Me.NGLabel31.ForeColor = System.Drawing.Color.White
        Me.NGLabel31.Location = New System.Drawing.Point(754, 498)
        Me.NGLabel31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel31.Name = "NGLabel31"
        Me.NGLabel31.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel31.TabIndex = 100
        Me.NGLabel31.Text = "●"
        Me.NGLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel31
        '
        Me.OKLabel31.AutoSize = True
        Me.OKLabel31.ForeColor = System.Drawing.Color.White
        Me.OKLabel31.Location = New System.Drawing.Point(806, 498)
        Me.OKLabel31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel31.Name = "OKLabel31"
        Me.OKLabel31.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel31.TabIndex = 101
        Me.OKLabel31.Text = "●"
        Me.OKLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel31
        '
        Me.ErrLabel31.AutoSize = True
        Me.ErrLabel31.ForeColor = System.Drawing.Color.White
        Me.ErrLabel31.Location = New System.Drawing.Point(856, 498)
        Me.ErrLabel31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel31.Name = "ErrLabel31"
        Me.ErrLabel31.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel31.TabIndex = 102
        Me.ErrLabel31.Text = "●"
        Me.ErrLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox31
        '
        Me.RxTextBox31.Location = New System.Drawing.Point(485, 496)
        Me.RxTextBox31.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox31.Name = "RxTextBox31"
        Me.RxTextBox31.ReadOnly = True
        Me.RxTextBox31.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox31.TabIndex = 98
        '
        'TxTextBox31
        '
        Me.TxTextBox31.Location = New System.Drawing.Point(329, 496)
        Me.TxTextBox31.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox31.Name = "TxTextBox31"
        Me.TxTextBox31.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox31.TabIndex = 97
        '
        'BoxLabel31
        '
        Me.BoxLabel31.AutoSize = True
        Me.BoxLabel31.Location = New System.Drawing.Point(46, 500)
        Me.BoxLabel31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel31.Name = "BoxLabel31"
        Me.BoxLabel31.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel31.TabIndex = 93
        Me.BoxLabel31.Text = "3"
        Me.BoxLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel31
        '
        Me.PortLabel31.AutoSize = True
        Me.PortLabel31.Location = New System.Drawing.Point(115, 500)
        Me.PortLabel31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel31.Name = "PortLabel31"
        Me.PortLabel31.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel31.TabIndex = 94
        Me.PortLabel31.Text = "1"
        Me.PortLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox31
        '
        Me.UseCheckBox31.AutoSize = True
        Me.UseCheckBox31.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox31.Location = New System.Drawing.Point(184, 500)
        Me.UseCheckBox31.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox31.Name = "UseCheckBox31"
        Me.UseCheckBox31.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox31.TabIndex = 95
        Me.UseCheckBox31.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown31
        '
        Me.PageNumericUpDown31.Location = New System.Drawing.Point(249, 496)
        Me.PageNumericUpDown31.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown31.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown31.Name = "PageNumericUpDown31"
        Me.PageNumericUpDown31.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown31.TabIndex = 96
        Me.PageNumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown31.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel24
        '
        Me.BusyLabel24.AutoSize = True
        Me.BusyLabel24.ForeColor = System.Drawing.Color.White
        Me.BusyLabel24.Location = New System.Drawing.Point(704, 444)
        Me.BusyLabel24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel24.Name = "BusyLabel24"
        Me.BusyLabel24.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel24.TabIndex = 89
        Me.BusyLabel24.Text = "●"
        Me.BusyLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel24
        '
        Me.NGLabel24.AutoSize = True
        Me.NGLabel24.ForeColor = System.Drawing.Color.White
        Me.NGLabel24.Location = New System.Drawing.Point(754, 444)
        Me.NGLabel24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel24.Name = "NGLabel24"
        Me.NGLabel24.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel24.TabIndex = 90
        Me.NGLabel24.Text = "●"
        Me.NGLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel24
        '
        Me.OKLabel24.AutoSize = True
        Me.OKLabel24.ForeColor = System.Drawing.Color.White
        Me.OKLabel24.Location = New System.Drawing.Point(806, 444)
        Me.OKLabel24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel24.Name = "OKLabel24"
        Me.OKLabel24.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel24.TabIndex = 91
        Me.OKLabel24.Text = "●"
        Me.OKLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel24
        '
        Me.ErrLabel24.AutoSize = True
        Me.ErrLabel24.ForeColor = System.Drawing.Color.White
        Me.ErrLabel24.Location = New System.Drawing.Point(856, 444)
        Me.ErrLabel24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel24.Name = "ErrLabel24"
        Me.ErrLabel24.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel24.TabIndex = 92
        Me.ErrLabel24.Text = "●"
        Me.ErrLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox24
        '
        Me.RxTextBox24.Location = New System.Drawing.Point(485, 440)
        Me.RxTextBox24.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox24.Name = "RxTextBox24"
        Me.RxTextBox24.ReadOnly = True
        Me.RxTextBox24.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox24.TabIndex = 88
        '
        'TxTextBox24
        '
        Me.TxTextBox24.Location = New System.Drawing.Point(329, 440)
        Me.TxTextBox24.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox24.Name = "TxTextBox24"
        Me.TxTextBox24.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox24.TabIndex = 87
        '
        'BoxLabel24
        '
        Me.BoxLabel24.AutoSize = True
        Me.BoxLabel24.Location = New System.Drawing.Point(46, 444)
        Me.BoxLabel24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel24.Name = "BoxLabel24"
        Me.BoxLabel24.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel24.TabIndex = 83
        Me.BoxLabel24.Text = "2"
        Me.BoxLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel24
        '
        Me.PortLabel24.AutoSize = True
        Me.PortLabel24.Location = New System.Drawing.Point(115, 444)
        Me.PortLabel24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel24.Name = "PortLabel24"
        Me.PortLabel24.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel24.TabIndex = 84
        Me.PortLabel24.Text = "4"
        Me.PortLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox24
        '
        Me.UseCheckBox24.AutoSize = True
        Me.UseCheckBox24.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox24.Location = New System.Drawing.Point(184, 444)
        Me.UseCheckBox24.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox24.Name = "UseCheckBox24"
        Me.UseCheckBox24.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox24.TabIndex = 85
        Me.UseCheckBox24.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown24
        '
        Me.PageNumericUpDown24.Location = New System.Drawing.Point(249, 440)
        Me.PageNumericUpDown24.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown24.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown24.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown24.Name = "PageNumericUpDown24"
        Me.PageNumericUpDown24.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown24.TabIndex = 86
        Me.PageNumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown24.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel23
        '
        Me.BusyLabel23.AutoSize = True
        Me.BusyLabel23.ForeColor = System.Drawing.Color.White
        Me.BusyLabel23.Location = New System.Drawing.Point(704, 398)
        Me.BusyLabel23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel23.Name = "BusyLabel23"
        Me.BusyLabel23.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel23.TabIndex = 79
        Me.BusyLabel23.Text = "●"
        Me.BusyLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel23
        '
        Me.NGLabel23.AutoSize = True
        Me.NGLabel23.ForeColor = System.Drawing.Color.White
        Me.NGLabel23.Location = New System.Drawing.Point(754, 398)
        Me.NGLabel23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel23.Name = "NGLabel23"
        Me.NGLabel23.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel23.TabIndex = 80
        Me.NGLabel23.Text = "●"
        Me.NGLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel23
        '
        Me.OKLabel23.AutoSize = True
        Me.OKLabel23.ForeColor = System.Drawing.Color.White
        Me.OKLabel23.Location = New System.Drawing.Point(806, 398)
        Me.OKLabel23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.OKLabel23.Name = "OKLabel23"
        Me.OKLabel23.Size = New System.Drawing.Size(34, 24)
        Me.OKLabel23.TabIndex = 81
        Me.OKLabel23.Text = "●"
        Me.OKLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel23
        '
        Me.ErrLabel23.AutoSize = True
        Me.ErrLabel23.ForeColor = System.Drawing.Color.White
        Me.ErrLabel23.Location = New System.Drawing.Point(856, 398)
        Me.ErrLabel23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ErrLabel23.Name = "ErrLabel23"
        Me.ErrLabel23.Size = New System.Drawing.Size(34, 24)
        Me.ErrLabel23.TabIndex = 82
        Me.ErrLabel23.Text = "●"
        Me.ErrLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox23
        '
        Me.RxTextBox23.Location = New System.Drawing.Point(485, 396)
        Me.RxTextBox23.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.RxTextBox23.Name = "RxTextBox23"
        Me.RxTextBox23.ReadOnly = True
        Me.RxTextBox23.Size = New System.Drawing.Size(195, 31)
        Me.RxTextBox23.TabIndex = 78
        '
        'TxTextBox23
        '
        Me.TxTextBox23.Location = New System.Drawing.Point(329, 396)
        Me.TxTextBox23.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TxTextBox23.Name = "TxTextBox23"
        Me.TxTextBox23.Size = New System.Drawing.Size(145, 31)
        Me.TxTextBox23.TabIndex = 77
        '
        'BoxLabel23
        '
        Me.BoxLabel23.AutoSize = True
        Me.BoxLabel23.Location = New System.Drawing.Point(46, 400)
        Me.BoxLabel23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BoxLabel23.Name = "BoxLabel23"
        Me.BoxLabel23.Size = New System.Drawing.Size(22, 24)
        Me.BoxLabel23.TabIndex = 73
        Me.BoxLabel23.Text = "2"
        Me.BoxLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel23
        '
        Me.PortLabel23.AutoSize = True
        Me.PortLabel23.Location = New System.Drawing.Point(115, 400)
        Me.PortLabel23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PortLabel23.Name = "PortLabel23"
        Me.PortLabel23.Size = New System.Drawing.Size(22, 24)
        Me.PortLabel23.TabIndex = 74
        Me.PortLabel23.Text = "3"
        Me.PortLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox23
        '
        Me.UseCheckBox23.AutoSize = True
        Me.UseCheckBox23.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox23.Location = New System.Drawing.Point(184, 400)
        Me.UseCheckBox23.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UseCheckBox23.Name = "UseCheckBox23"
        Me.UseCheckBox23.Size = New System.Drawing.Size(28, 27)
        Me.UseCheckBox23.TabIndex = 75
        Me.UseCheckBox23.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown23
        '
        Me.PageNumericUpDown23.Location = New System.Drawing.Point(249, 396)
        Me.PageNumericUpDown23.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PageNumericUpDown23.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown23.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown23.Name = "PageNumericUpDown23"
        Me.PageNumericUpDown23.Size = New System.Drawing.Size(69, 31)
        Me.PageNumericUpDown23.TabIndex = 76
        Me.PageNumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown23.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel22
        '
        Me.BusyLabel22.AutoSize = True
        Me.BusyLabel22.ForeColor = System.Drawing.Color.White
        Me.BusyLabel22.Location = New System.Drawing.Point(704, 352)
        Me.BusyLabel22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.BusyLabel22.Name = "BusyLabel22"
        Me.BusyLabel22.Size = New System.Drawing.Size(34, 24)
        Me.BusyLabel22.TabIndex = 69
        Me.BusyLabel22.Text = "●"
        Me.BusyLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel22
        '
        Me.NGLabel22.AutoSize = True
        Me.NGLabel22.ForeColor = System.Drawing.Color.White
        Me.NGLabel22.Location = New System.Drawing.Point(754, 352)
        Me.NGLabel22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.NGLabel22.Name = "NGLabel22"
        Me.NGLabel22.Size = New System.Drawing.Size(34, 24)
        Me.NGLabel22.TabIndex = 70
        Me.NGLabel22.Text = "●"
        Me.NGLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
    End Sub
End Class
