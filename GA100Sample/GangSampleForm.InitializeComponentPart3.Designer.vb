Partial Public Class GangSampleForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'ErrLabel61
        '
        Me.ErrLabel61.Name = "ErrLabel61"
        Me.ErrLabel61.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel61.TabIndex = 223
        Me.ErrLabel61.Text = "●"
        Me.ErrLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel61.Visible = False
        '
        'RxTextBox61
        '
        Me.RxTextBox61.Enabled = False
        Me.RxTextBox61.Location = New System.Drawing.Point(224, 532)
        Me.RxTextBox61.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox61.Name = "RxTextBox61"
        Me.RxTextBox61.ReadOnly = True
        Me.RxTextBox61.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox61.TabIndex = 219
        Me.RxTextBox61.Visible = False
        '
        'TxTextBox61
        '
        Me.TxTextBox61.Enabled = False
        Me.TxTextBox61.Location = New System.Drawing.Point(152, 532)
        Me.TxTextBox61.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox61.Name = "TxTextBox61"
        Me.TxTextBox61.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox61.TabIndex = 218
        Me.TxTextBox61.Visible = False
        '
        'BoxLabel61
        '
        Me.BoxLabel61.AutoSize = True
        Me.BoxLabel61.Enabled = False
        Me.BoxLabel61.Location = New System.Drawing.Point(21, 535)
        Me.BoxLabel61.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel61.Name = "BoxLabel61"
        Me.BoxLabel61.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel61.TabIndex = 214
        Me.BoxLabel61.Text = "3"
        Me.BoxLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel61.Visible = False
        '
        'PortLabel61
        '
        Me.PortLabel61.AutoSize = True
        Me.PortLabel61.Enabled = False
        Me.PortLabel61.Location = New System.Drawing.Point(53, 535)
        Me.PortLabel61.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel61.Name = "PortLabel61"
        Me.PortLabel61.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel61.TabIndex = 215
        Me.PortLabel61.Text = "5"
        Me.PortLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel61.Visible = False
        '
        'UseCheckBox61
        '
        Me.UseCheckBox61.AutoSize = True
        Me.UseCheckBox61.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox61.Enabled = False
        Me.UseCheckBox61.Location = New System.Drawing.Point(85, 535)
        Me.UseCheckBox61.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox61.Name = "UseCheckBox61"
        Me.UseCheckBox61.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox61.TabIndex = 216
        Me.UseCheckBox61.UseVisualStyleBackColor = True
        Me.UseCheckBox61.Visible = False
        '
        'PageNumericUpDown61
        '
        Me.PageNumericUpDown61.Enabled = False
        Me.PageNumericUpDown61.Location = New System.Drawing.Point(115, 533)
        Me.PageNumericUpDown61.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown61.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown61.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown61.Name = "PageNumericUpDown61"
        Me.PageNumericUpDown61.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown61.TabIndex = 217
        Me.PageNumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown61.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown61.Visible = False
        '
        'BusyLabel54
        '
        Me.BusyLabel54.AutoSize = True
        Me.BusyLabel54.Enabled = False
        Me.BusyLabel54.ForeColor = System.Drawing.Color.White
        Me.BusyLabel54.Location = New System.Drawing.Point(325, 506)
        Me.BusyLabel54.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel54.Name = "BusyLabel54"
        Me.BusyLabel54.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel54.TabIndex = 210
        Me.BusyLabel54.Text = "●"
        Me.BusyLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel54.Visible = False
        '
        'NGLabel54
        '
        Me.NGLabel54.AutoSize = True
        Me.NGLabel54.Enabled = False
        Me.NGLabel54.ForeColor = System.Drawing.Color.White
        Me.NGLabel54.Location = New System.Drawing.Point(348, 506)
        Me.NGLabel54.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel54.Name = "NGLabel54"
        Me.NGLabel54.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel54.TabIndex = 211
        Me.NGLabel54.Text = "●"
        Me.NGLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel54.Visible = False
        '
        'OKLabel54
        '
        Me.OKLabel54.AutoSize = True
        Me.OKLabel54.Enabled = False
        Me.OKLabel54.ForeColor = System.Drawing.Color.White
        Me.OKLabel54.Location = New System.Drawing.Point(372, 506)
        Me.OKLabel54.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel54.Name = "OKLabel54"
        Me.OKLabel54.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel54.TabIndex = 212
        Me.OKLabel54.Text = "●"
        Me.OKLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel54.Visible = False
        '
        'ErrLabel54
        '
        Me.ErrLabel54.AutoSize = True
        Me.ErrLabel54.Enabled = False
        Me.ErrLabel54.ForeColor = System.Drawing.Color.White
        Me.ErrLabel54.Location = New System.Drawing.Point(395, 506)
        Me.ErrLabel54.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel54.Name = "ErrLabel54"
        Me.ErrLabel54.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel54.TabIndex = 213
        Me.ErrLabel54.Text = "●"
        Me.ErrLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel54.Visible = False
        '
        'RxTextBox54
        '
        Me.RxTextBox54.Enabled = False
        Me.RxTextBox54.Location = New System.Drawing.Point(224, 505)
        Me.RxTextBox54.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox54.Name = "RxTextBox54"
        Me.RxTextBox54.ReadOnly = True
        Me.RxTextBox54.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox54.TabIndex = 209
        Me.RxTextBox54.Visible = False
        '
        'TxTextBox54
        '
        Me.TxTextBox54.Enabled = False
        Me.TxTextBox54.Location = New System.Drawing.Point(152, 505)
        Me.TxTextBox54.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox54.Name = "TxTextBox54"
        Me.TxTextBox54.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox54.TabIndex = 208
        Me.TxTextBox54.Visible = False
        '
        'BoxLabel54
        '
        Me.BoxLabel54.AutoSize = True
        Me.BoxLabel54.Enabled = False
        Me.BoxLabel54.Location = New System.Drawing.Point(21, 508)
        Me.BoxLabel54.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel54.Name = "BoxLabel54"
        Me.BoxLabel54.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel54.TabIndex = 204
        Me.BoxLabel54.Text = "3"
        Me.BoxLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel54.Visible = False
        '
        'PortLabel54
        '
        Me.PortLabel54.AutoSize = True
        Me.PortLabel54.Enabled = False
        Me.PortLabel54.Location = New System.Drawing.Point(53, 508)
        Me.PortLabel54.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel54.Name = "PortLabel54"
        Me.PortLabel54.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel54.TabIndex = 205
        Me.PortLabel54.Text = "4"
        Me.PortLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel54.Visible = False
        '
        'UseCheckBox54
        '
        Me.UseCheckBox54.AutoSize = True
        Me.UseCheckBox54.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox54.Enabled = False
        Me.UseCheckBox54.Location = New System.Drawing.Point(85, 508)
        Me.UseCheckBox54.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox54.Name = "UseCheckBox54"
        Me.UseCheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox54.TabIndex = 206
        Me.UseCheckBox54.UseVisualStyleBackColor = True
        Me.UseCheckBox54.Visible = False
        '
        'PageNumericUpDown54
        '
        Me.PageNumericUpDown54.Enabled = False
        Me.PageNumericUpDown54.Location = New System.Drawing.Point(115, 506)
        Me.PageNumericUpDown54.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown54.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown54.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown54.Name = "PageNumericUpDown54"
        Me.PageNumericUpDown54.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown54.TabIndex = 207
        Me.PageNumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown54.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown54.Visible = False
        '
        'BusyLabel53
        '
        Me.BusyLabel53.AutoSize = True
        Me.BusyLabel53.Enabled = False
        Me.BusyLabel53.ForeColor = System.Drawing.Color.White
        Me.BusyLabel53.Location = New System.Drawing.Point(325, 484)
        Me.BusyLabel53.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel53.Name = "BusyLabel53"
        Me.BusyLabel53.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel53.TabIndex = 200
        Me.BusyLabel53.Text = "●"
        Me.BusyLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel53.Visible = False
        '
        'NGLabel53
        '
        Me.NGLabel53.AutoSize = True
        Me.NGLabel53.Enabled = False
        Me.NGLabel53.ForeColor = System.Drawing.Color.White
        Me.NGLabel53.Location = New System.Drawing.Point(348, 484)
        Me.NGLabel53.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel53.Name = "NGLabel53"
        Me.NGLabel53.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel53.TabIndex = 201
        Me.NGLabel53.Text = "●"
        Me.NGLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel53.Visible = False
        '
        'OKLabel53
        '
        Me.OKLabel53.AutoSize = True
        Me.OKLabel53.Enabled = False
        Me.OKLabel53.ForeColor = System.Drawing.Color.White
        Me.OKLabel53.Location = New System.Drawing.Point(372, 484)
        Me.OKLabel53.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel53.Name = "OKLabel53"
        Me.OKLabel53.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel53.TabIndex = 202
        Me.OKLabel53.Text = "●"
        Me.OKLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel53.Visible = False
        '
        'ErrLabel53
        '
        Me.ErrLabel53.AutoSize = True
        Me.ErrLabel53.Enabled = False
        Me.ErrLabel53.ForeColor = System.Drawing.Color.White
        Me.ErrLabel53.Location = New System.Drawing.Point(395, 484)
        Me.ErrLabel53.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel53.Name = "ErrLabel53"
        Me.ErrLabel53.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel53.TabIndex = 203
        Me.ErrLabel53.Text = "●"
        Me.ErrLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel53.Visible = False
        '
        'RxTextBox53
        '
        Me.RxTextBox53.Enabled = False
        Me.RxTextBox53.Location = New System.Drawing.Point(224, 482)
        Me.RxTextBox53.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox53.Name = "RxTextBox53"
        Me.RxTextBox53.ReadOnly = True
        Me.RxTextBox53.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox53.TabIndex = 199
        Me.RxTextBox53.Visible = False
        '
        'TxTextBox53
        '
        Me.TxTextBox53.Enabled = False
        Me.TxTextBox53.Location = New System.Drawing.Point(152, 482)
        Me.TxTextBox53.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox53.Name = "TxTextBox53"
        Me.TxTextBox53.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox53.TabIndex = 198
        Me.TxTextBox53.Visible = False
        '
        'BoxLabel53
        '
        Me.BoxLabel53.AutoSize = True
        Me.BoxLabel53.Enabled = False
        Me.BoxLabel53.Location = New System.Drawing.Point(21, 485)
        Me.BoxLabel53.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel53.Name = "BoxLabel53"
        Me.BoxLabel53.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel53.TabIndex = 194
        Me.BoxLabel53.Text = "3"
        Me.BoxLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel53.Visible = False
        '
        'PortLabel53
        '
        Me.PortLabel53.AutoSize = True
        Me.PortLabel53.Enabled = False
        Me.PortLabel53.Location = New System.Drawing.Point(53, 485)
        Me.PortLabel53.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel53.Name = "PortLabel53"
        Me.PortLabel53.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel53.TabIndex = 195
        Me.PortLabel53.Text = "3"
        Me.PortLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel53.Visible = False
        '
        'UseCheckBox53
        '
        Me.UseCheckBox53.AutoSize = True
        Me.UseCheckBox53.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox53.Enabled = False
        Me.UseCheckBox53.Location = New System.Drawing.Point(85, 485)
        Me.UseCheckBox53.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox53.Name = "UseCheckBox53"
        Me.UseCheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox53.TabIndex = 196
        Me.UseCheckBox53.UseVisualStyleBackColor = True
        Me.UseCheckBox53.Visible = False
        '
        'PageNumericUpDown53
        '
        Me.PageNumericUpDown53.Enabled = False
        Me.PageNumericUpDown53.Location = New System.Drawing.Point(115, 483)
        Me.PageNumericUpDown53.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown53.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown53.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown53.Name = "PageNumericUpDown53"
        Me.PageNumericUpDown53.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown53.TabIndex = 197
        Me.PageNumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown53.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown53.Visible = False
        '
        'BusyLabel52
        '
        Me.BusyLabel52.AutoSize = True
        Me.BusyLabel52.Enabled = False
        Me.BusyLabel52.ForeColor = System.Drawing.Color.White
        Me.BusyLabel52.Location = New System.Drawing.Point(325, 462)
        Me.BusyLabel52.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel52.Name = "BusyLabel52"
        Me.BusyLabel52.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel52.TabIndex = 190
        Me.BusyLabel52.Text = "●"
        Me.BusyLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel52.Visible = False
        '
        'NGLabel52
        '
        Me.NGLabel52.AutoSize = True
        Me.NGLabel52.Enabled = False
        Me.NGLabel52.ForeColor = System.Drawing.Color.White
        Me.NGLabel52.Location = New System.Drawing.Point(348, 462)
        Me.NGLabel52.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel52.Name = "NGLabel52"
        Me.NGLabel52.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel52.TabIndex = 191
        Me.NGLabel52.Text = "●"
        Me.NGLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel52.Visible = False
        '
        'OKLabel52
        '
        Me.OKLabel52.AutoSize = True
        Me.OKLabel52.Enabled = False
        Me.OKLabel52.ForeColor = System.Drawing.Color.White
        Me.OKLabel52.Location = New System.Drawing.Point(372, 462)
        Me.OKLabel52.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel52.Name = "OKLabel52"
        Me.OKLabel52.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel52.TabIndex = 192
        Me.OKLabel52.Text = "●"
        Me.OKLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel52.Visible = False
        '
        'ErrLabel52
        '
        Me.ErrLabel52.AutoSize = True
        Me.ErrLabel52.Enabled = False
        Me.ErrLabel52.ForeColor = System.Drawing.Color.White
        Me.ErrLabel52.Location = New System.Drawing.Point(395, 462)
        Me.ErrLabel52.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel52.Name = "ErrLabel52"
        Me.ErrLabel52.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel52.TabIndex = 193
        Me.ErrLabel52.Text = "●"
        Me.ErrLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel52.Visible = False
        '
        'RxTextBox52
        '
        Me.RxTextBox52.Enabled = False
        Me.RxTextBox52.Location = New System.Drawing.Point(224, 460)
        Me.RxTextBox52.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox52.Name = "RxTextBox52"
        Me.RxTextBox52.ReadOnly = True
        Me.RxTextBox52.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox52.TabIndex = 189
        Me.RxTextBox52.Visible = False
        '
        'TxTextBox52
        '
        Me.TxTextBox52.Enabled = False
        Me.TxTextBox52.Location = New System.Drawing.Point(152, 460)
        Me.TxTextBox52.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox52.Name = "TxTextBox52"
        Me.TxTextBox52.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox52.TabIndex = 188
        Me.TxTextBox52.Visible = False
        '
        'BoxLabel52
        '
        Me.BoxLabel52.AutoSize = True
        Me.BoxLabel52.Enabled = False
        Me.BoxLabel52.Location = New System.Drawing.Point(21, 462)
        Me.BoxLabel52.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel52.Name = "BoxLabel52"
        Me.BoxLabel52.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel52.TabIndex = 184
        Me.BoxLabel52.Text = "3"
        Me.BoxLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel52.Visible = False
        '
        'PortLabel52
        '
        Me.PortLabel52.AutoSize = True
        Me.PortLabel52.Enabled = False
        Me.PortLabel52.Location = New System.Drawing.Point(53, 462)
        Me.PortLabel52.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel52.Name = "PortLabel52"
        Me.PortLabel52.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel52.TabIndex = 185
        Me.PortLabel52.Text = "2"
        Me.PortLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel52.Visible = False
        '
        'UseCheckBox52
        '
        Me.UseCheckBox52.AutoSize = True
        Me.UseCheckBox52.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox52.Enabled = False
        Me.UseCheckBox52.Location = New System.Drawing.Point(85, 462)
        Me.UseCheckBox52.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox52.Name = "UseCheckBox52"
        Me.UseCheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox52.TabIndex = 186
        Me.UseCheckBox52.UseVisualStyleBackColor = True
        Me.UseCheckBox52.Visible = False
        '
        'PageNumericUpDown52
        '
        Me.PageNumericUpDown52.Enabled = False
        Me.PageNumericUpDown52.Location = New System.Drawing.Point(115, 460)
        Me.PageNumericUpDown52.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown52.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown52.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown52.Name = "PageNumericUpDown52"
        Me.PageNumericUpDown52.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown52.TabIndex = 187
        Me.PageNumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown52.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown52.Visible = False
        '
        'BusyLabel51
        '
        Me.BusyLabel51.AutoSize = True
        Me.BusyLabel51.Enabled = False
        Me.BusyLabel51.ForeColor = System.Drawing.Color.White
        Me.BusyLabel51.Location = New System.Drawing.Point(325, 439)
        Me.BusyLabel51.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel51.Name = "BusyLabel51"
        Me.BusyLabel51.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel51.TabIndex = 180
        Me.BusyLabel51.Text = "●"
        Me.BusyLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BusyLabel51.Visible = False
        '
        'NGLabel51
        '
        Me.NGLabel51.AutoSize = True
        Me.NGLabel51.Enabled = False
        Me.NGLabel51.ForeColor = System.Drawing.Color.White
        Me.NGLabel51.Location = New System.Drawing.Point(348, 439)
        Me.NGLabel51.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel51.Name = "NGLabel51"
        Me.NGLabel51.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel51.TabIndex = 181
        Me.NGLabel51.Text = "●"
        Me.NGLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NGLabel51.Visible = False
        '
        'OKLabel51
        '
        Me.OKLabel51.AutoSize = True
        Me.OKLabel51.Enabled = False
        Me.OKLabel51.ForeColor = System.Drawing.Color.White
        Me.OKLabel51.Location = New System.Drawing.Point(372, 439)
        Me.OKLabel51.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel51.Name = "OKLabel51"
        Me.OKLabel51.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel51.TabIndex = 182
        Me.OKLabel51.Text = "●"
        Me.OKLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKLabel51.Visible = False
        '
        'ErrLabel51
        '
        Me.ErrLabel51.AutoSize = True
        Me.ErrLabel51.Enabled = False
        Me.ErrLabel51.ForeColor = System.Drawing.Color.White
        Me.ErrLabel51.Location = New System.Drawing.Point(395, 439)
        Me.ErrLabel51.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel51.Name = "ErrLabel51"
        Me.ErrLabel51.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel51.TabIndex = 183
        Me.ErrLabel51.Text = "●"
        Me.ErrLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrLabel51.Visible = False
        '
        'RxTextBox51
        '
        Me.RxTextBox51.Enabled = False
        Me.RxTextBox51.Location = New System.Drawing.Point(224, 438)
        Me.RxTextBox51.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox51.Name = "RxTextBox51"
        Me.RxTextBox51.ReadOnly = True
        Me.RxTextBox51.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox51.TabIndex = 179
        Me.RxTextBox51.Visible = False
        '
        'TxTextBox51
        '
        Me.TxTextBox51.Enabled = False
        Me.TxTextBox51.Location = New System.Drawing.Point(152, 438)
        Me.TxTextBox51.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox51.Name = "TxTextBox51"
        Me.TxTextBox51.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox51.TabIndex = 178
        Me.TxTextBox51.Visible = False
        '
        'BoxLabel51
        '
        Me.BoxLabel51.AutoSize = True
        Me.BoxLabel51.Enabled = False
        Me.BoxLabel51.Location = New System.Drawing.Point(21, 440)
        Me.BoxLabel51.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel51.Name = "BoxLabel51"
        Me.BoxLabel51.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel51.TabIndex = 174
        Me.BoxLabel51.Text = "3"
        Me.BoxLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BoxLabel51.Visible = False
        '
        'PortLabel51
        '
        Me.PortLabel51.AutoSize = True
        Me.PortLabel51.Enabled = False
        Me.PortLabel51.Location = New System.Drawing.Point(53, 440)
        Me.PortLabel51.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel51.Name = "PortLabel51"
        Me.PortLabel51.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel51.TabIndex = 175
        Me.PortLabel51.Text = "1"
        Me.PortLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PortLabel51.Visible = False
        '
        'UseCheckBox51
        '
        Me.UseCheckBox51.AutoSize = True
        Me.UseCheckBox51.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox51.Enabled = False
        Me.UseCheckBox51.Location = New System.Drawing.Point(85, 440)
        Me.UseCheckBox51.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox51.Name = "UseCheckBox51"
        Me.UseCheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox51.TabIndex = 176
        Me.UseCheckBox51.UseVisualStyleBackColor = True
        Me.UseCheckBox51.Visible = False
        '
        'PageNumericUpDown51
        '
        Me.PageNumericUpDown51.Enabled = False
        Me.PageNumericUpDown51.Location = New System.Drawing.Point(115, 438)
        Me.PageNumericUpDown51.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown51.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown51.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown51.Name = "PageNumericUpDown51"
        Me.PageNumericUpDown51.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown51.TabIndex = 177
        Me.PageNumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown51.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown51.Visible = False
        '
        'BusyLabel44
        '
        Me.BusyLabel44.AutoSize = True
        Me.BusyLabel44.ForeColor = System.Drawing.Color.White
        Me.BusyLabel44.Location = New System.Drawing.Point(325, 412)
        Me.BusyLabel44.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel44.Name = "BusyLabel44"
        Me.BusyLabel44.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel44.TabIndex = 170
        Me.BusyLabel44.Text = "●"
        Me.BusyLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel44
        '
        Me.NGLabel44.AutoSize = True
        Me.NGLabel44.ForeColor = System.Drawing.Color.White
        Me.NGLabel44.Location = New System.Drawing.Point(348, 412)
        Me.NGLabel44.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel44.Name = "NGLabel44"
        Me.NGLabel44.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel44.TabIndex = 171
        Me.NGLabel44.Text = "●"
        Me.NGLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel44
        '
        Me.OKLabel44.AutoSize = True
        Me.OKLabel44.ForeColor = System.Drawing.Color.White
        Me.OKLabel44.Location = New System.Drawing.Point(372, 412)
        Me.OKLabel44.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel44.Name = "OKLabel44"
        Me.OKLabel44.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel44.TabIndex = 172
        Me.OKLabel44.Text = "●"
        Me.OKLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel44
        '
        Me.ErrLabel44.AutoSize = True
        Me.ErrLabel44.ForeColor = System.Drawing.Color.White
        Me.ErrLabel44.Location = New System.Drawing.Point(395, 412)
        Me.ErrLabel44.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel44.Name = "ErrLabel44"
        Me.ErrLabel44.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel44.TabIndex = 173
        Me.ErrLabel44.Text = "●"
        Me.ErrLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox44
        '
        Me.RxTextBox44.Location = New System.Drawing.Point(224, 410)
        Me.RxTextBox44.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox44.Name = "RxTextBox44"
        Me.RxTextBox44.ReadOnly = True
        Me.RxTextBox44.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox44.TabIndex = 169
        '
        'TxTextBox44
        '
        Me.TxTextBox44.Location = New System.Drawing.Point(152, 410)
        Me.TxTextBox44.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox44.Name = "TxTextBox44"
        Me.TxTextBox44.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox44.TabIndex = 168
        '
        'BoxLabel44
        '
        Me.BoxLabel44.AutoSize = True
        Me.BoxLabel44.Location = New System.Drawing.Point(21, 412)
        Me.BoxLabel44.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel44.Name = "BoxLabel44"
        Me.BoxLabel44.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel44.TabIndex = 164
        Me.BoxLabel44.Text = "2"
        Me.BoxLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel44
        '
        Me.PortLabel44.AutoSize = True
        Me.PortLabel44.Location = New System.Drawing.Point(53, 412)
        Me.PortLabel44.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel44.Name = "PortLabel44"
        Me.PortLabel44.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel44.TabIndex = 165
        Me.PortLabel44.Text = "8"
        Me.PortLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox44
        '
        Me.UseCheckBox44.AutoSize = True
        Me.UseCheckBox44.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox44.Location = New System.Drawing.Point(85, 412)
        Me.UseCheckBox44.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox44.Name = "UseCheckBox44"
        Me.UseCheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox44.TabIndex = 166
        Me.UseCheckBox44.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown44
        '
        Me.PageNumericUpDown44.Location = New System.Drawing.Point(115, 410)
        Me.PageNumericUpDown44.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown44.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown44.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown44.Name = "PageNumericUpDown44"
        Me.PageNumericUpDown44.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown44.TabIndex = 167
        Me.PageNumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown44.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel43
        '
        Me.BusyLabel43.AutoSize = True
        Me.BusyLabel43.ForeColor = System.Drawing.Color.White
        Me.BusyLabel43.Location = New System.Drawing.Point(325, 389)
        Me.BusyLabel43.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel43.Name = "BusyLabel43"
        Me.BusyLabel43.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel43.TabIndex = 160
        Me.BusyLabel43.Text = "●"
        Me.BusyLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel43
        '
        Me.NGLabel43.AutoSize = True
        Me.NGLabel43.ForeColor = System.Drawing.Color.White
        Me.NGLabel43.Location = New System.Drawing.Point(348, 389)
        Me.NGLabel43.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel43.Name = "NGLabel43"
        Me.NGLabel43.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel43.TabIndex = 161
        Me.NGLabel43.Text = "●"
        Me.NGLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel43
        '
        Me.OKLabel43.AutoSize = True
        Me.OKLabel43.ForeColor = System.Drawing.Color.White
        Me.OKLabel43.Location = New System.Drawing.Point(372, 389)
        Me.OKLabel43.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel43.Name = "OKLabel43"
        Me.OKLabel43.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel43.TabIndex = 162
        Me.OKLabel43.Text = "●"
        Me.OKLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel43
        '
        Me.ErrLabel43.AutoSize = True
        Me.ErrLabel43.ForeColor = System.Drawing.Color.White
        Me.ErrLabel43.Location = New System.Drawing.Point(395, 389)
        Me.ErrLabel43.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel43.Name = "ErrLabel43"
        Me.ErrLabel43.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel43.TabIndex = 163
        Me.ErrLabel43.Text = "●"
        Me.ErrLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox43
        '
        Me.RxTextBox43.Location = New System.Drawing.Point(224, 388)
        Me.RxTextBox43.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox43.Name = "RxTextBox43"
        Me.RxTextBox43.ReadOnly = True
        Me.RxTextBox43.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox43.TabIndex = 159
        '
        'TxTextBox43
        '
        Me.TxTextBox43.Location = New System.Drawing.Point(152, 388)
        Me.TxTextBox43.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox43.Name = "TxTextBox43"
        Me.TxTextBox43.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox43.TabIndex = 158
        '
        'BoxLabel43
        '
        Me.BoxLabel43.AutoSize = True
        Me.BoxLabel43.Location = New System.Drawing.Point(21, 390)
        Me.BoxLabel43.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel43.Name = "BoxLabel43"
        Me.BoxLabel43.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel43.TabIndex = 154
        Me.BoxLabel43.Text = "2"
        Me.BoxLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel43
        '
        Me.PortLabel43.AutoSize = True
        Me.PortLabel43.Location = New System.Drawing.Point(53, 390)
        Me.PortLabel43.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel43.Name = "PortLabel43"
        Me.PortLabel43.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel43.TabIndex = 155
        Me.PortLabel43.Text = "7"
        Me.PortLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox43
        '
        Me.UseCheckBox43.AutoSize = True
        Me.UseCheckBox43.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox43.Location = New System.Drawing.Point(85, 390)
        Me.UseCheckBox43.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox43.Name = "UseCheckBox43"
        Me.UseCheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox43.TabIndex = 156
        Me.UseCheckBox43.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown43
        '
        Me.PageNumericUpDown43.Location = New System.Drawing.Point(115, 388)
        Me.PageNumericUpDown43.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown43.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown43.Name = "PageNumericUpDown43"
        Me.PageNumericUpDown43.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown43.TabIndex = 157
        Me.PageNumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown43.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel42
        '
        Me.BusyLabel42.AutoSize = True
        Me.BusyLabel42.ForeColor = System.Drawing.Color.White
        Me.BusyLabel42.Location = New System.Drawing.Point(325, 366)
        Me.BusyLabel42.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel42.Name = "BusyLabel42"
        Me.BusyLabel42.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel42.TabIndex = 150
        Me.BusyLabel42.Text = "●"
        Me.BusyLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel42
        '
        Me.NGLabel42.AutoSize = True
        Me.NGLabel42.ForeColor = System.Drawing.Color.White
        Me.NGLabel42.Location = New System.Drawing.Point(348, 366)
        Me.NGLabel42.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel42.Name = "NGLabel42"
        Me.NGLabel42.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel42.TabIndex = 151
        Me.NGLabel42.Text = "●"
        Me.NGLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel42
        '
        Me.OKLabel42.AutoSize = True
        Me.OKLabel42.ForeColor = System.Drawing.Color.White
        Me.OKLabel42.Location = New System.Drawing.Point(372, 366)
        Me.OKLabel42.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel42.Name = "OKLabel42"
        Me.OKLabel42.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel42.TabIndex = 152
        Me.OKLabel42.Text = "●"
        Me.OKLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel42
        '
        Me.ErrLabel42.AutoSize = True
        Me.ErrLabel42.ForeColor = System.Drawing.Color.White
        Me.ErrLabel42.Location = New System.Drawing.Point(395, 366)
        Me.ErrLabel42.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel42.Name = "ErrLabel42"
        Me.ErrLabel42.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel42.TabIndex = 153
        Me.ErrLabel42.Text = "●"
        Me.ErrLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox42
        '
        Me.RxTextBox42.Location = New System.Drawing.Point(224, 365)
        Me.RxTextBox42.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox42.Name = "RxTextBox42"
        Me.RxTextBox42.ReadOnly = True
        Me.RxTextBox42.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox42.TabIndex = 149
        '
        'TxTextBox42
        '
        Me.TxTextBox42.Location = New System.Drawing.Point(152, 365)
        Me.TxTextBox42.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox42.Name = "TxTextBox42"
        Me.TxTextBox42.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox42.TabIndex = 148
        '
        'BoxLabel42
        '
        Me.BoxLabel42.AutoSize = True
        Me.BoxLabel42.Location = New System.Drawing.Point(21, 368)
        Me.BoxLabel42.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel42.Name = "BoxLabel42"
        Me.BoxLabel42.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel42.TabIndex = 144
        Me.BoxLabel42.Text = "2"
        Me.BoxLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel42
        '
        Me.PortLabel42.AutoSize = True
        Me.PortLabel42.Location = New System.Drawing.Point(53, 368)
        Me.PortLabel42.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel42.Name = "PortLabel42"
        Me.PortLabel42.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel42.TabIndex = 145
        Me.PortLabel42.Text = "6"
        Me.PortLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox42
        '
        Me.UseCheckBox42.AutoSize = True
        Me.UseCheckBox42.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox42.Location = New System.Drawing.Point(85, 368)
        Me.UseCheckBox42.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox42.Name = "UseCheckBox42"
        Me.UseCheckBox42.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox42.TabIndex = 146
        Me.UseCheckBox42.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown42
        '
        Me.PageNumericUpDown42.Location = New System.Drawing.Point(115, 366)
        Me.PageNumericUpDown42.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown42.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown42.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown42.Name = "PageNumericUpDown42"
        Me.PageNumericUpDown42.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown42.TabIndex = 147
        Me.PageNumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown42.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel41
        '
        Me.BusyLabel41.AutoSize = True
        Me.BusyLabel41.ForeColor = System.Drawing.Color.White
        Me.BusyLabel41.Location = New System.Drawing.Point(325, 344)
        Me.BusyLabel41.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel41.Name = "BusyLabel41"
        Me.BusyLabel41.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel41.TabIndex = 140
        Me.BusyLabel41.Text = "●"
        Me.BusyLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel41
        '
        Me.NGLabel41.AutoSize = True
        Me.NGLabel41.ForeColor = System.Drawing.Color.White
        Me.NGLabel41.Location = New System.Drawing.Point(348, 344)
        Me.NGLabel41.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel41.Name = "NGLabel41"
        Me.NGLabel41.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel41.TabIndex = 141
        Me.NGLabel41.Text = "●"
        Me.NGLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel41
        '
        Me.OKLabel41.AutoSize = True
        Me.OKLabel41.ForeColor = System.Drawing.Color.White
        Me.OKLabel41.Location = New System.Drawing.Point(372, 344)
        Me.OKLabel41.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel41.Name = "OKLabel41"
        Me.OKLabel41.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel41.TabIndex = 142
        Me.OKLabel41.Text = "●"
        Me.OKLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel41
        '
        Me.ErrLabel41.AutoSize = True
        Me.ErrLabel41.ForeColor = System.Drawing.Color.White
        Me.ErrLabel41.Location = New System.Drawing.Point(395, 344)
        Me.ErrLabel41.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel41.Name = "ErrLabel41"
        Me.ErrLabel41.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel41.TabIndex = 143
        Me.ErrLabel41.Text = "●"
        Me.ErrLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox41
        '
        Me.RxTextBox41.Location = New System.Drawing.Point(224, 342)
        Me.RxTextBox41.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox41.Name = "RxTextBox41"
        Me.RxTextBox41.ReadOnly = True
        Me.RxTextBox41.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox41.TabIndex = 139
        '
        'TxTextBox41
        '
        Me.TxTextBox41.Location = New System.Drawing.Point(152, 342)
        Me.TxTextBox41.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox41.Name = "TxTextBox41"
        Me.TxTextBox41.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox41.TabIndex = 138
        '
        'BoxLabel41
        '
        Me.BoxLabel41.AutoSize = True
        Me.BoxLabel41.Location = New System.Drawing.Point(21, 345)
        Me.BoxLabel41.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel41.Name = "BoxLabel41"
        Me.BoxLabel41.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel41.TabIndex = 134
        Me.BoxLabel41.Text = "2"
        Me.BoxLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel41
        '
        Me.PortLabel41.AutoSize = True
        Me.PortLabel41.Location = New System.Drawing.Point(53, 345)
        Me.PortLabel41.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel41.Name = "PortLabel41"
        Me.PortLabel41.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel41.TabIndex = 135
        Me.PortLabel41.Text = "5"
        Me.PortLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox41
        '
        Me.UseCheckBox41.AutoSize = True
        Me.UseCheckBox41.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox41.Location = New System.Drawing.Point(85, 345)
        Me.UseCheckBox41.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox41.Name = "UseCheckBox41"
        Me.UseCheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox41.TabIndex = 136
        Me.UseCheckBox41.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown41
        '
        Me.PageNumericUpDown41.Location = New System.Drawing.Point(115, 343)
        Me.PageNumericUpDown41.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown41.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown41.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown41.Name = "PageNumericUpDown41"
        Me.PageNumericUpDown41.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown41.TabIndex = 137
        Me.PageNumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown41.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel34
        '
        Me.BusyLabel34.AutoSize = True
        Me.BusyLabel34.ForeColor = System.Drawing.Color.White
        Me.BusyLabel34.Location = New System.Drawing.Point(325, 316)
        Me.BusyLabel34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel34.Name = "BusyLabel34"
        Me.BusyLabel34.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel34.TabIndex = 130
        Me.BusyLabel34.Text = "●"
        Me.BusyLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel34
        '
        Me.NGLabel34.AutoSize = True
        Me.NGLabel34.ForeColor = System.Drawing.Color.White
        Me.NGLabel34.Location = New System.Drawing.Point(348, 316)
        Me.NGLabel34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel34.Name = "NGLabel34"
        Me.NGLabel34.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel34.TabIndex = 131
        Me.NGLabel34.Text = "●"
        Me.NGLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel34
        '
        Me.OKLabel34.AutoSize = True
        Me.OKLabel34.ForeColor = System.Drawing.Color.White
        Me.OKLabel34.Location = New System.Drawing.Point(372, 316)
        Me.OKLabel34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel34.Name = "OKLabel34"
        Me.OKLabel34.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel34.TabIndex = 132
        Me.OKLabel34.Text = "●"
        Me.OKLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel34
        '
        Me.ErrLabel34.AutoSize = True
        Me.ErrLabel34.ForeColor = System.Drawing.Color.White
        Me.ErrLabel34.Location = New System.Drawing.Point(395, 316)
        Me.ErrLabel34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel34.Name = "ErrLabel34"
        Me.ErrLabel34.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel34.TabIndex = 133
        Me.ErrLabel34.Text = "●"
        Me.ErrLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox34
        '
        Me.RxTextBox34.Location = New System.Drawing.Point(224, 315)
        Me.RxTextBox34.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox34.Name = "RxTextBox34"
        Me.RxTextBox34.ReadOnly = True
        Me.RxTextBox34.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox34.TabIndex = 129
        '
        'TxTextBox34
        '
        Me.TxTextBox34.Location = New System.Drawing.Point(152, 315)
        Me.TxTextBox34.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox34.Name = "TxTextBox34"
        Me.TxTextBox34.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox34.TabIndex = 128
        '
        'BoxLabel34
        '
        Me.BoxLabel34.AutoSize = True
        Me.BoxLabel34.Location = New System.Drawing.Point(21, 318)
        Me.BoxLabel34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel34.Name = "BoxLabel34"
        Me.BoxLabel34.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel34.TabIndex = 124
        Me.BoxLabel34.Text = "2"
        Me.BoxLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel34
        '
        Me.PortLabel34.AutoSize = True
        Me.PortLabel34.Location = New System.Drawing.Point(53, 318)
        Me.PortLabel34.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel34.Name = "PortLabel34"
        Me.PortLabel34.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel34.TabIndex = 125
        Me.PortLabel34.Text = "4"
        Me.PortLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox34
        '
        Me.UseCheckBox34.AutoSize = True
        Me.UseCheckBox34.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox34.Location = New System.Drawing.Point(85, 318)
        Me.UseCheckBox34.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox34.Name = "UseCheckBox34"
        Me.UseCheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox34.TabIndex = 126
        Me.UseCheckBox34.UseVisualStyleBackColor = True
        '
        'BusyLabel33
        '
        Me.BusyLabel33.AutoSize = True
        Me.BusyLabel33.ForeColor = System.Drawing.Color.White
        Me.BusyLabel33.Location = New System.Drawing.Point(325, 294)
        Me.BusyLabel33.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel33.Name = "BusyLabel33"
        Me.BusyLabel33.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel33.TabIndex = 120
        Me.BusyLabel33.Text = "●"
        Me.BusyLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel33
        '
        Me.NGLabel33.AutoSize = True
        Me.NGLabel33.ForeColor = System.Drawing.Color.White
        Me.NGLabel33.Location = New System.Drawing.Point(348, 294)
        Me.NGLabel33.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel33.Name = "NGLabel33"
        Me.NGLabel33.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel33.TabIndex = 121
        Me.NGLabel33.Text = "●"
        Me.NGLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel33
        '
        Me.OKLabel33.AutoSize = True
        Me.OKLabel33.ForeColor = System.Drawing.Color.White
        Me.OKLabel33.Location = New System.Drawing.Point(372, 294)
        Me.OKLabel33.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel33.Name = "OKLabel33"
        Me.OKLabel33.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel33.TabIndex = 122
        Me.OKLabel33.Text = "●"
        Me.OKLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel33
        '
        Me.ErrLabel33.AutoSize = True
        Me.ErrLabel33.ForeColor = System.Drawing.Color.White
        Me.ErrLabel33.Location = New System.Drawing.Point(395, 294)
        Me.ErrLabel33.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel33.Name = "ErrLabel33"
        Me.ErrLabel33.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel33.TabIndex = 123
        Me.ErrLabel33.Text = "●"
        Me.ErrLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox33
        '
        Me.RxTextBox33.Location = New System.Drawing.Point(224, 292)
        Me.RxTextBox33.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox33.Name = "RxTextBox33"
        Me.RxTextBox33.ReadOnly = True
        Me.RxTextBox33.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox33.TabIndex = 119
        '
        'TxTextBox33
        '
        Me.TxTextBox33.Location = New System.Drawing.Point(152, 292)
        Me.TxTextBox33.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox33.Name = "TxTextBox33"
        Me.TxTextBox33.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox33.TabIndex = 118
        '
        'BoxLabel33
        '
        Me.BoxLabel33.AutoSize = True
        Me.BoxLabel33.Location = New System.Drawing.Point(21, 295)
        Me.BoxLabel33.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel33.Name = "BoxLabel33"
        Me.BoxLabel33.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel33.TabIndex = 114
        Me.BoxLabel33.Text = "2"
        Me.BoxLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel33
        '
        Me.PortLabel33.AutoSize = True
        Me.PortLabel33.Location = New System.Drawing.Point(53, 295)
        Me.PortLabel33.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel33.Name = "PortLabel33"
        Me.PortLabel33.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel33.TabIndex = 115
        Me.PortLabel33.Text = "3"
        Me.PortLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox33
        '
        Me.UseCheckBox33.AutoSize = True
        Me.UseCheckBox33.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox33.Location = New System.Drawing.Point(85, 295)
        Me.UseCheckBox33.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox33.Name = "UseCheckBox33"
        Me.UseCheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox33.TabIndex = 116
        Me.UseCheckBox33.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown33
        '
        Me.PageNumericUpDown33.Location = New System.Drawing.Point(115, 293)
        Me.PageNumericUpDown33.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown33.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown33.Name = "PageNumericUpDown33"
        Me.PageNumericUpDown33.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown33.TabIndex = 117
        Me.PageNumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown33.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel32
        '
        Me.BusyLabel32.AutoSize = True
        Me.BusyLabel32.ForeColor = System.Drawing.Color.White
        Me.BusyLabel32.Location = New System.Drawing.Point(325, 272)
        Me.BusyLabel32.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel32.Name = "BusyLabel32"
        Me.BusyLabel32.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel32.TabIndex = 110
        Me.BusyLabel32.Text = "●"
        Me.BusyLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel32
        '
        Me.NGLabel32.AutoSize = True
        Me.NGLabel32.ForeColor = System.Drawing.Color.White
        Me.NGLabel32.Location = New System.Drawing.Point(348, 272)
        Me.NGLabel32.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel32.Name = "NGLabel32"
        Me.NGLabel32.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel32.TabIndex = 111
        Me.NGLabel32.Text = "●"
        Me.NGLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel32
        '
        Me.OKLabel32.AutoSize = True
        Me.OKLabel32.ForeColor = System.Drawing.Color.White
        Me.OKLabel32.Location = New System.Drawing.Point(372, 272)
        Me.OKLabel32.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel32.Name = "OKLabel32"
        Me.OKLabel32.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel32.TabIndex = 112
        Me.OKLabel32.Text = "●"
        Me.OKLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel32
        '
        Me.ErrLabel32.AutoSize = True
        Me.ErrLabel32.ForeColor = System.Drawing.Color.White
        Me.ErrLabel32.Location = New System.Drawing.Point(395, 272)
        Me.ErrLabel32.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel32.Name = "ErrLabel32"
        Me.ErrLabel32.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel32.TabIndex = 113
        Me.ErrLabel32.Text = "●"
        Me.ErrLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox32
        '
        Me.RxTextBox32.Location = New System.Drawing.Point(224, 270)
        Me.RxTextBox32.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox32.Name = "RxTextBox32"
        Me.RxTextBox32.ReadOnly = True
        Me.RxTextBox32.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox32.TabIndex = 108
        '
        'TxTextBox32
        '
        Me.TxTextBox32.Location = New System.Drawing.Point(152, 270)
        Me.TxTextBox32.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox32.Name = "TxTextBox32"
        Me.TxTextBox32.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox32.TabIndex = 107
        '
        'BoxLabel32
        '
        Me.BoxLabel32.AutoSize = True
        Me.BoxLabel32.Location = New System.Drawing.Point(21, 272)
        Me.BoxLabel32.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel32.Name = "BoxLabel32"
        Me.BoxLabel32.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel32.TabIndex = 103
        Me.BoxLabel32.Text = "2"
        Me.BoxLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel32
        '
        Me.PortLabel32.AutoSize = True
        Me.PortLabel32.Location = New System.Drawing.Point(53, 272)
        Me.PortLabel32.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel32.Name = "PortLabel32"
        Me.PortLabel32.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel32.TabIndex = 104
        Me.PortLabel32.Text = "2"
        Me.PortLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UseCheckBox32
        '
        Me.UseCheckBox32.AutoSize = True
        Me.UseCheckBox32.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UseCheckBox32.Location = New System.Drawing.Point(85, 272)
        Me.UseCheckBox32.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.UseCheckBox32.Name = "UseCheckBox32"
        Me.UseCheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.UseCheckBox32.TabIndex = 105
        Me.UseCheckBox32.UseVisualStyleBackColor = True
        '
        'PageNumericUpDown32
        '
        Me.PageNumericUpDown32.Location = New System.Drawing.Point(115, 270)
        Me.PageNumericUpDown32.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.PageNumericUpDown32.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.PageNumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PageNumericUpDown32.Name = "PageNumericUpDown32"
        Me.PageNumericUpDown32.Size = New System.Drawing.Size(32, 19)
        Me.PageNumericUpDown32.TabIndex = 106
        Me.PageNumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PageNumericUpDown32.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BusyLabel31
        '
        Me.BusyLabel31.AutoSize = True
        Me.BusyLabel31.ForeColor = System.Drawing.Color.White
        Me.BusyLabel31.Location = New System.Drawing.Point(325, 249)
        Me.BusyLabel31.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BusyLabel31.Name = "BusyLabel31"
        Me.BusyLabel31.Size = New System.Drawing.Size(17, 12)
        Me.BusyLabel31.TabIndex = 99
        Me.BusyLabel31.Text = "●"
        Me.BusyLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NGLabel31
        '
        Me.NGLabel31.AutoSize = True
        Me.NGLabel31.ForeColor = System.Drawing.Color.White
        Me.NGLabel31.Location = New System.Drawing.Point(348, 249)
        Me.NGLabel31.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.NGLabel31.Name = "NGLabel31"
        Me.NGLabel31.Size = New System.Drawing.Size(17, 12)
        Me.NGLabel31.TabIndex = 100
        Me.NGLabel31.Text = "●"
        Me.NGLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKLabel31
        '
        Me.OKLabel31.AutoSize = True
        Me.OKLabel31.ForeColor = System.Drawing.Color.White
        Me.OKLabel31.Location = New System.Drawing.Point(372, 249)
        Me.OKLabel31.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.OKLabel31.Name = "OKLabel31"
        Me.OKLabel31.Size = New System.Drawing.Size(17, 12)
        Me.OKLabel31.TabIndex = 101
        Me.OKLabel31.Text = "●"
        Me.OKLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrLabel31
        '
        Me.ErrLabel31.AutoSize = True
        Me.ErrLabel31.ForeColor = System.Drawing.Color.White
        Me.ErrLabel31.Location = New System.Drawing.Point(395, 249)
        Me.ErrLabel31.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ErrLabel31.Name = "ErrLabel31"
        Me.ErrLabel31.Size = New System.Drawing.Size(17, 12)
        Me.ErrLabel31.TabIndex = 102
        Me.ErrLabel31.Text = "●"
        Me.ErrLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RxTextBox31
        '
        Me.RxTextBox31.Location = New System.Drawing.Point(224, 248)
        Me.RxTextBox31.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.RxTextBox31.Name = "RxTextBox31"
        Me.RxTextBox31.ReadOnly = True
        Me.RxTextBox31.Size = New System.Drawing.Size(92, 19)
        Me.RxTextBox31.TabIndex = 98
        '
        'TxTextBox31
        '
        Me.TxTextBox31.Location = New System.Drawing.Point(152, 248)
        Me.TxTextBox31.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TxTextBox31.Name = "TxTextBox31"
        Me.TxTextBox31.Size = New System.Drawing.Size(69, 19)
        Me.TxTextBox31.TabIndex = 97
        '
        'BoxLabel31
        '
        Me.BoxLabel31.AutoSize = True
        Me.BoxLabel31.Location = New System.Drawing.Point(21, 250)
        Me.BoxLabel31.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.BoxLabel31.Name = "BoxLabel31"
        Me.BoxLabel31.Size = New System.Drawing.Size(11, 12)
        Me.BoxLabel31.TabIndex = 93
        Me.BoxLabel31.Text = "2"
        Me.BoxLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortLabel31
        '
        Me.PortLabel31.AutoSize = True
        Me.PortLabel31.Location = New System.Drawing.Point(53, 250)
        Me.PortLabel31.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.PortLabel31.Name = "PortLabel31"
        Me.PortLabel31.Size = New System.Drawing.Size(11, 12)
        Me.PortLabel31.TabIndex = 94
        Me.PortLabel31.Text = "1"
    End Sub
End Class
