Partial Class frmHTC_New
  Inherits System.Windows.Forms.Form

  'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
  'DO NOT MODIFY IT USING THE CODE EDITOR.
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart3()
    HT222.TabIndex = 2422
    HT222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT221
    '
    HT221.Anchor = System.Windows.Forms.AnchorStyles.None
    HT221.Location = New System.Drawing.Point(1022, 1081)
    HT221.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT221.Name = "HT221"
    HT221.Size = New System.Drawing.Size(59, 22)
    HT221.TabIndex = 2421
    HT221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT220
    '
    HT220.Anchor = System.Windows.Forms.AnchorStyles.None
    HT220.Location = New System.Drawing.Point(953, 1081)
    HT220.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT220.Name = "HT220"
    HT220.Size = New System.Drawing.Size(59, 22)
    HT220.TabIndex = 2420
    HT220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT219
    '
    HT219.Anchor = System.Windows.Forms.AnchorStyles.None
    HT219.Location = New System.Drawing.Point(884, 1081)
    HT219.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT219.Name = "HT219"
    HT219.Size = New System.Drawing.Size(59, 22)
    HT219.TabIndex = 2419
    HT219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT218
    '
    HT218.Anchor = System.Windows.Forms.AnchorStyles.None
    HT218.Location = New System.Drawing.Point(815, 1081)
    HT218.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT218.Name = "HT218"
    HT218.Size = New System.Drawing.Size(59, 22)
    HT218.TabIndex = 2418
    HT218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT217
    '
    HT217.Anchor = System.Windows.Forms.AnchorStyles.None
    HT217.Location = New System.Drawing.Point(746, 1081)
    HT217.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT217.Name = "HT217"
    HT217.Size = New System.Drawing.Size(59, 22)
    HT217.TabIndex = 2417
    HT217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT216
    '
    HT216.Anchor = System.Windows.Forms.AnchorStyles.None
    HT216.Location = New System.Drawing.Point(677, 1081)
    HT216.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT216.Name = "HT216"
    HT216.Size = New System.Drawing.Size(59, 22)
    HT216.TabIndex = 2416
    HT216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT215
    '
    HT215.Anchor = System.Windows.Forms.AnchorStyles.None
    HT215.Location = New System.Drawing.Point(608, 1081)
    HT215.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT215.Name = "HT215"
    HT215.Size = New System.Drawing.Size(59, 22)
    HT215.TabIndex = 2415
    HT215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox234
    '
    TextBox234.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox234.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox234.Location = New System.Drawing.Point(1786, 1037)
    TextBox234.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox234.Name = "TextBox234"
    TextBox234.ReadOnly = True
    TextBox234.Size = New System.Drawing.Size(59, 22)
    TextBox234.TabIndex = 2373
    TextBox234.TabStop = False
    TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT214
    '
    HT214.Anchor = System.Windows.Forms.AnchorStyles.None
    HT214.Location = New System.Drawing.Point(1712, 1037)
    HT214.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT214.Name = "HT214"
    HT214.Size = New System.Drawing.Size(59, 22)
    HT214.TabIndex = 2414
    HT214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT213
    '
    HT213.Anchor = System.Windows.Forms.AnchorStyles.None
    HT213.Location = New System.Drawing.Point(1643, 1037)
    HT213.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT213.Name = "HT213"
    HT213.Size = New System.Drawing.Size(59, 22)
    HT213.TabIndex = 2413
    HT213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT212
    '
    HT212.Anchor = System.Windows.Forms.AnchorStyles.None
    HT212.Location = New System.Drawing.Point(1574, 1037)
    HT212.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT212.Name = "HT212"
    HT212.Size = New System.Drawing.Size(59, 22)
    HT212.TabIndex = 2412
    HT212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT211
    '
    HT211.Anchor = System.Windows.Forms.AnchorStyles.None
    HT211.Location = New System.Drawing.Point(1505, 1037)
    HT211.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT211.Name = "HT211"
    HT211.Size = New System.Drawing.Size(59, 22)
    HT211.TabIndex = 2411
    HT211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT210
    '
    HT210.Anchor = System.Windows.Forms.AnchorStyles.None
    HT210.Location = New System.Drawing.Point(1436, 1037)
    HT210.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT210.Name = "HT210"
    HT210.Size = New System.Drawing.Size(59, 22)
    HT210.TabIndex = 2410
    HT210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT209
    '
    HT209.Anchor = System.Windows.Forms.AnchorStyles.None
    HT209.Location = New System.Drawing.Point(1367, 1037)
    HT209.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT209.Name = "HT209"
    HT209.Size = New System.Drawing.Size(59, 22)
    HT209.TabIndex = 2409
    HT209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT208
    '
    HT208.Anchor = System.Windows.Forms.AnchorStyles.None
    HT208.Location = New System.Drawing.Point(1298, 1037)
    HT208.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT208.Name = "HT208"
    HT208.Size = New System.Drawing.Size(59, 22)
    HT208.TabIndex = 2408
    HT208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT207
    '
    HT207.Anchor = System.Windows.Forms.AnchorStyles.None
    HT207.Location = New System.Drawing.Point(1229, 1037)
    HT207.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT207.Name = "HT207"
    HT207.Size = New System.Drawing.Size(59, 22)
    HT207.TabIndex = 2407
    HT207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox225
    '
    TextBox225.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox225.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox225.Location = New System.Drawing.Point(1160, 1037)
    TextBox225.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox225.Name = "TextBox225"
    TextBox225.ReadOnly = True
    TextBox225.Size = New System.Drawing.Size(59, 22)
    TextBox225.TabIndex = 2364
    TextBox225.TabStop = False
    TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT206
    '
    HT206.Anchor = System.Windows.Forms.AnchorStyles.None
    HT206.Location = New System.Drawing.Point(1091, 1037)
    HT206.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT206.Name = "HT206"
    HT206.Size = New System.Drawing.Size(59, 22)
    HT206.TabIndex = 2406
    HT206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT205
    '
    HT205.Anchor = System.Windows.Forms.AnchorStyles.None
    HT205.Location = New System.Drawing.Point(1022, 1037)
    HT205.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT205.Name = "HT205"
    HT205.Size = New System.Drawing.Size(59, 22)
    HT205.TabIndex = 2405
    HT205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT204
    '
    HT204.Anchor = System.Windows.Forms.AnchorStyles.None
    HT204.Location = New System.Drawing.Point(953, 1037)
    HT204.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT204.Name = "HT204"
    HT204.Size = New System.Drawing.Size(59, 22)
    HT204.TabIndex = 2404
    HT204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT203
    '
    HT203.Anchor = System.Windows.Forms.AnchorStyles.None
    HT203.Location = New System.Drawing.Point(884, 1037)
    HT203.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT203.Name = "HT203"
    HT203.Size = New System.Drawing.Size(59, 22)
    HT203.TabIndex = 2403
    HT203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT202
    '
    HT202.Anchor = System.Windows.Forms.AnchorStyles.None
    HT202.Location = New System.Drawing.Point(815, 1037)
    HT202.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT202.Name = "HT202"
    HT202.Size = New System.Drawing.Size(59, 22)
    HT202.TabIndex = 2402
    HT202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT201
    '
    HT201.Anchor = System.Windows.Forms.AnchorStyles.None
    HT201.Location = New System.Drawing.Point(746, 1037)
    HT201.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT201.Name = "HT201"
    HT201.Size = New System.Drawing.Size(59, 22)
    HT201.TabIndex = 2401
    HT201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT200
    '
    HT200.Anchor = System.Windows.Forms.AnchorStyles.None
    HT200.Location = New System.Drawing.Point(677, 1037)
    HT200.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT200.Name = "HT200"
    HT200.Size = New System.Drawing.Size(59, 22)
    HT200.TabIndex = 2400
    HT200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT199
    '
    HT199.Anchor = System.Windows.Forms.AnchorStyles.None
    HT199.Location = New System.Drawing.Point(608, 1037)
    HT199.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT199.Name = "HT199"
    HT199.Size = New System.Drawing.Size(59, 22)
    HT199.TabIndex = 2399
    HT199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox216
    '
    TextBox216.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox216.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox216.Location = New System.Drawing.Point(1786, 993)
    TextBox216.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox216.Name = "TextBox216"
    TextBox216.ReadOnly = True
    TextBox216.Size = New System.Drawing.Size(59, 22)
    TextBox216.TabIndex = 2355
    TextBox216.TabStop = False
    TextBox216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT198
    '
    HT198.Anchor = System.Windows.Forms.AnchorStyles.None
    HT198.Location = New System.Drawing.Point(1712, 993)
    HT198.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT198.Name = "HT198"
    HT198.Size = New System.Drawing.Size(59, 22)
    HT198.TabIndex = 2398
    HT198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT197
    '
    HT197.Anchor = System.Windows.Forms.AnchorStyles.None
    HT197.Location = New System.Drawing.Point(1643, 993)
    HT197.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT197.Name = "HT197"
    HT197.Size = New System.Drawing.Size(59, 22)
    HT197.TabIndex = 2397
    HT197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT196
    '
    HT196.Anchor = System.Windows.Forms.AnchorStyles.None
    HT196.Location = New System.Drawing.Point(1574, 993)
    HT196.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT196.Name = "HT196"
    HT196.Size = New System.Drawing.Size(59, 22)
    HT196.TabIndex = 2396
    HT196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT195
    '
    HT195.Anchor = System.Windows.Forms.AnchorStyles.None
    HT195.Location = New System.Drawing.Point(1505, 993)
    HT195.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT195.Name = "HT195"
    HT195.Size = New System.Drawing.Size(59, 22)
    HT195.TabIndex = 2395
    HT195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT194
    '
    HT194.Anchor = System.Windows.Forms.AnchorStyles.None
    HT194.Location = New System.Drawing.Point(1436, 993)
    HT194.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT194.Name = "HT194"
    HT194.Size = New System.Drawing.Size(59, 22)
    HT194.TabIndex = 2394
    HT194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT193
    '
    HT193.Anchor = System.Windows.Forms.AnchorStyles.None
    HT193.Location = New System.Drawing.Point(1367, 993)
    HT193.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT193.Name = "HT193"
    HT193.Size = New System.Drawing.Size(59, 22)
    HT193.TabIndex = 2393
    HT193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT192
    '
    HT192.Anchor = System.Windows.Forms.AnchorStyles.None
    HT192.Location = New System.Drawing.Point(1298, 993)
    HT192.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT192.Name = "HT192"
    HT192.Size = New System.Drawing.Size(59, 22)
    HT192.TabIndex = 2392
    HT192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT191
    '
    HT191.Anchor = System.Windows.Forms.AnchorStyles.None
    HT191.Location = New System.Drawing.Point(1229, 993)
    HT191.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT191.Name = "HT191"
    HT191.Size = New System.Drawing.Size(59, 22)
    HT191.TabIndex = 2391
    HT191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox207
    '
    TextBox207.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox207.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox207.Location = New System.Drawing.Point(1160, 993)
    TextBox207.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox207.Name = "TextBox207"
    TextBox207.ReadOnly = True
    TextBox207.Size = New System.Drawing.Size(59, 22)
    TextBox207.TabIndex = 2346
    TextBox207.TabStop = False
    TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT190
    '
    HT190.Anchor = System.Windows.Forms.AnchorStyles.None
    HT190.Location = New System.Drawing.Point(1091, 993)
    HT190.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT190.Name = "HT190"
    HT190.Size = New System.Drawing.Size(59, 22)
    HT190.TabIndex = 2390
    HT190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT189
    '
    HT189.Anchor = System.Windows.Forms.AnchorStyles.None
    HT189.Location = New System.Drawing.Point(1022, 993)
    HT189.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT189.Name = "HT189"
    HT189.Size = New System.Drawing.Size(59, 22)
    HT189.TabIndex = 2389
    HT189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT188
    '
    HT188.Anchor = System.Windows.Forms.AnchorStyles.None
    HT188.Location = New System.Drawing.Point(953, 993)
    HT188.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT188.Name = "HT188"
    HT188.Size = New System.Drawing.Size(59, 22)
    HT188.TabIndex = 2388
    HT188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT187
    '
    HT187.Anchor = System.Windows.Forms.AnchorStyles.None
    HT187.Location = New System.Drawing.Point(884, 993)
    HT187.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT187.Name = "HT187"
    HT187.Size = New System.Drawing.Size(59, 22)
    HT187.TabIndex = 2387
    HT187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT186
    '
    HT186.Anchor = System.Windows.Forms.AnchorStyles.None
    HT186.Location = New System.Drawing.Point(815, 993)
    HT186.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT186.Name = "HT186"
    HT186.Size = New System.Drawing.Size(59, 22)
    HT186.TabIndex = 2386
    HT186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT185
    '
    HT185.Anchor = System.Windows.Forms.AnchorStyles.None
    HT185.Location = New System.Drawing.Point(746, 993)
    HT185.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT185.Name = "HT185"
    HT185.Size = New System.Drawing.Size(59, 22)
    HT185.TabIndex = 2385
    HT185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT184
    '
    HT184.Anchor = System.Windows.Forms.AnchorStyles.None
    HT184.Location = New System.Drawing.Point(677, 993)
    HT184.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT184.Name = "HT184"
    HT184.Size = New System.Drawing.Size(59, 22)
    HT184.TabIndex = 2384
    HT184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT183
    '
    HT183.Anchor = System.Windows.Forms.AnchorStyles.None
    HT183.Location = New System.Drawing.Point(608, 993)
    HT183.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT183.Name = "HT183"
    HT183.Size = New System.Drawing.Size(59, 22)
    HT183.TabIndex = 2383
    HT183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox198
    '
    TextBox198.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox198.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox198.Location = New System.Drawing.Point(1786, 949)
    TextBox198.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox198.Name = "TextBox198"
    TextBox198.ReadOnly = True
    TextBox198.Size = New System.Drawing.Size(59, 22)
    TextBox198.TabIndex = 2337
    TextBox198.TabStop = False
    TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT182
    '
    HT182.Anchor = System.Windows.Forms.AnchorStyles.None
    HT182.Location = New System.Drawing.Point(1712, 949)
    HT182.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT182.Name = "HT182"
    HT182.Size = New System.Drawing.Size(59, 22)
    HT182.TabIndex = 2382
    HT182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT181
    '
    HT181.Anchor = System.Windows.Forms.AnchorStyles.None
    HT181.Location = New System.Drawing.Point(1643, 949)
    HT181.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT181.Name = "HT181"
    HT181.Size = New System.Drawing.Size(59, 22)
    HT181.TabIndex = 2381
    HT181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT180
    '
    HT180.Anchor = System.Windows.Forms.AnchorStyles.None
    HT180.Location = New System.Drawing.Point(1574, 949)
    HT180.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT180.Name = "HT180"
    HT180.Size = New System.Drawing.Size(59, 22)
    HT180.TabIndex = 2380
    HT180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT179
    '
    HT179.Anchor = System.Windows.Forms.AnchorStyles.None
    HT179.Location = New System.Drawing.Point(1505, 949)
    HT179.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT179.Name = "HT179"
    HT179.Size = New System.Drawing.Size(59, 22)
    HT179.TabIndex = 2379
    HT179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT178
    '
    HT178.Anchor = System.Windows.Forms.AnchorStyles.None
    HT178.Location = New System.Drawing.Point(1436, 949)
    HT178.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT178.Name = "HT178"
    HT178.Size = New System.Drawing.Size(59, 22)
    HT178.TabIndex = 2378
    HT178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT177
    '
    HT177.Anchor = System.Windows.Forms.AnchorStyles.None
    HT177.Location = New System.Drawing.Point(1367, 949)
    HT177.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT177.Name = "HT177"
    HT177.Size = New System.Drawing.Size(59, 22)
    HT177.TabIndex = 2377
    HT177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT176
    '
    HT176.Anchor = System.Windows.Forms.AnchorStyles.None
    HT176.Location = New System.Drawing.Point(1298, 949)
    HT176.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT176.Name = "HT176"
    HT176.Size = New System.Drawing.Size(59, 22)
    HT176.TabIndex = 2376
    HT176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT175
    '
    HT175.Anchor = System.Windows.Forms.AnchorStyles.None
    HT175.Location = New System.Drawing.Point(1229, 949)
    HT175.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT175.Name = "HT175"
    HT175.Size = New System.Drawing.Size(59, 22)
    HT175.TabIndex = 2375
    HT175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox189
    '
    TextBox189.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox189.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox189.Location = New System.Drawing.Point(1160, 949)
    TextBox189.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox189.Name = "TextBox189"
    TextBox189.ReadOnly = True
    TextBox189.Size = New System.Drawing.Size(59, 22)
    TextBox189.TabIndex = 2328
    TextBox189.TabStop = False
    TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT174
    '
    HT174.Anchor = System.Windows.Forms.AnchorStyles.None
    HT174.Location = New System.Drawing.Point(1091, 949)
    HT174.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT174.Name = "HT174"
    HT174.Size = New System.Drawing.Size(59, 22)
    HT174.TabIndex = 2374
    HT174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT173
    '
    HT173.Anchor = System.Windows.Forms.AnchorStyles.None
    HT173.Location = New System.Drawing.Point(1022, 949)
    HT173.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT173.Name = "HT173"
    HT173.Size = New System.Drawing.Size(59, 22)
    HT173.TabIndex = 2373
    HT173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT172
    '
    HT172.Anchor = System.Windows.Forms.AnchorStyles.None
    HT172.Location = New System.Drawing.Point(953, 949)
    HT172.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT172.Name = "HT172"
    HT172.Size = New System.Drawing.Size(59, 22)
    HT172.TabIndex = 2372
    HT172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT171
    '
    HT171.Anchor = System.Windows.Forms.AnchorStyles.None
    HT171.Location = New System.Drawing.Point(884, 949)
    HT171.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT171.Name = "HT171"
    HT171.Size = New System.Drawing.Size(59, 22)
    HT171.TabIndex = 2371
    HT171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT170
    '
    HT170.Anchor = System.Windows.Forms.AnchorStyles.None
    HT170.Location = New System.Drawing.Point(815, 949)
    HT170.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT170.Name = "HT170"
    HT170.Size = New System.Drawing.Size(59, 22)
    HT170.TabIndex = 2370
    HT170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT169
    '
    HT169.Anchor = System.Windows.Forms.AnchorStyles.None
    HT169.Location = New System.Drawing.Point(746, 949)
    HT169.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT169.Name = "HT169"
    HT169.Size = New System.Drawing.Size(59, 22)
    HT169.TabIndex = 2369
    HT169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT168
    '
    HT168.Anchor = System.Windows.Forms.AnchorStyles.None
    HT168.Location = New System.Drawing.Point(677, 949)
    HT168.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT168.Name = "HT168"
    HT168.Size = New System.Drawing.Size(59, 22)
    HT168.TabIndex = 2368
    HT168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT167
    '
    HT167.Anchor = System.Windows.Forms.AnchorStyles.None
    HT167.Location = New System.Drawing.Point(608, 949)
    HT167.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT167.Name = "HT167"
    HT167.Size = New System.Drawing.Size(59, 22)
    HT167.TabIndex = 2367
    HT167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox180
    '
    TextBox180.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox180.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox180.Location = New System.Drawing.Point(1786, 905)
    TextBox180.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox180.Name = "TextBox180"
    TextBox180.ReadOnly = True
    TextBox180.Size = New System.Drawing.Size(59, 22)
    TextBox180.TabIndex = 2319
    TextBox180.TabStop = False
    TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT166
    '
    HT166.Anchor = System.Windows.Forms.AnchorStyles.None
    HT166.Location = New System.Drawing.Point(1712, 905)
    HT166.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT166.Name = "HT166"
    HT166.Size = New System.Drawing.Size(59, 22)
    HT166.TabIndex = 2366
    HT166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT165
    '
    HT165.Anchor = System.Windows.Forms.AnchorStyles.None
    HT165.Location = New System.Drawing.Point(1643, 905)
    HT165.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT165.Name = "HT165"
    HT165.Size = New System.Drawing.Size(59, 22)
    HT165.TabIndex = 2365
    HT165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT164
    '
    HT164.Anchor = System.Windows.Forms.AnchorStyles.None
    HT164.Location = New System.Drawing.Point(1574, 905)
    HT164.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT164.Name = "HT164"
    HT164.Size = New System.Drawing.Size(59, 22)
    HT164.TabIndex = 2364
    HT164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT163
    '
    HT163.Anchor = System.Windows.Forms.AnchorStyles.None
    HT163.Location = New System.Drawing.Point(1505, 905)
    HT163.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT163.Name = "HT163"
    HT163.Size = New System.Drawing.Size(59, 22)
    HT163.TabIndex = 2363
    HT163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT162
    '
    HT162.Anchor = System.Windows.Forms.AnchorStyles.None
    HT162.Location = New System.Drawing.Point(1436, 905)
    HT162.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT162.Name = "HT162"
    HT162.Size = New System.Drawing.Size(59, 22)
    HT162.TabIndex = 2362
    HT162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT161
    '
    HT161.Anchor = System.Windows.Forms.AnchorStyles.None
    HT161.Location = New System.Drawing.Point(1367, 905)
    HT161.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT161.Name = "HT161"
    HT161.Size = New System.Drawing.Size(59, 22)
    HT161.TabIndex = 2361
    HT161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT160
    '
    HT160.Anchor = System.Windows.Forms.AnchorStyles.None
    HT160.Location = New System.Drawing.Point(1298, 905)
    HT160.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT160.Name = "HT160"
    HT160.Size = New System.Drawing.Size(59, 22)
    HT160.TabIndex = 2360
    HT160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT159
    '
    HT159.Anchor = System.Windows.Forms.AnchorStyles.None
    HT159.Location = New System.Drawing.Point(1229, 905)
    HT159.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT159.Name = "HT159"
    HT159.Size = New System.Drawing.Size(59, 22)
    HT159.TabIndex = 2359
    HT159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox171
    '
    TextBox171.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox171.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox171.Location = New System.Drawing.Point(1160, 905)
    TextBox171.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox171.Name = "TextBox171"
    TextBox171.ReadOnly = True
    TextBox171.Size = New System.Drawing.Size(59, 22)
    TextBox171.TabIndex = 2310
    TextBox171.TabStop = False
    TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT158
    '
    HT158.Anchor = System.Windows.Forms.AnchorStyles.None
    HT158.Location = New System.Drawing.Point(1091, 905)
    HT158.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT158.Name = "HT158"
    HT158.Size = New System.Drawing.Size(59, 22)
    HT158.TabIndex = 2358
    HT158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT157
    '
    HT157.Anchor = System.Windows.Forms.AnchorStyles.None
    HT157.Location = New System.Drawing.Point(1022, 905)
    HT157.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT157.Name = "HT157"
    HT157.Size = New System.Drawing.Size(59, 22)
    HT157.TabIndex = 2357
    HT157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT156
    '
    HT156.Anchor = System.Windows.Forms.AnchorStyles.None
    HT156.Location = New System.Drawing.Point(953, 905)
    HT156.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT156.Name = "HT156"
    HT156.Size = New System.Drawing.Size(59, 22)
    HT156.TabIndex = 2356
    HT156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT155
    '
    HT155.Anchor = System.Windows.Forms.AnchorStyles.None
    HT155.Location = New System.Drawing.Point(884, 905)
    HT155.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT155.Name = "HT155"
    HT155.Size = New System.Drawing.Size(59, 22)
    HT155.TabIndex = 2355
    HT155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT154
    '
    HT154.Anchor = System.Windows.Forms.AnchorStyles.None
    HT154.Location = New System.Drawing.Point(815, 905)
    HT154.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT154.Name = "HT154"
    HT154.Size = New System.Drawing.Size(59, 22)
    HT154.TabIndex = 2354
    HT154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT153
    '
    HT153.Anchor = System.Windows.Forms.AnchorStyles.None
    HT153.Location = New System.Drawing.Point(746, 905)
    HT153.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT153.Name = "HT153"
    HT153.Size = New System.Drawing.Size(59, 22)
    HT153.TabIndex = 2353
    HT153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT152
    '
    HT152.Anchor = System.Windows.Forms.AnchorStyles.None
    HT152.Location = New System.Drawing.Point(677, 905)
    HT152.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT152.Name = "HT152"
    HT152.Size = New System.Drawing.Size(59, 22)
    HT152.TabIndex = 2352
    HT152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT151
    '
    HT151.Anchor = System.Windows.Forms.AnchorStyles.None
    HT151.Location = New System.Drawing.Point(608, 905)
    HT151.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT151.Name = "HT151"
    HT151.Size = New System.Drawing.Size(59, 22)
    HT151.TabIndex = 2351
    HT151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox162
    '
    TextBox162.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox162.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox162.Location = New System.Drawing.Point(1786, 861)
    TextBox162.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox162.Name = "TextBox162"
    TextBox162.ReadOnly = True
    TextBox162.Size = New System.Drawing.Size(59, 22)
    TextBox162.TabIndex = 2301
    TextBox162.TabStop = False
    TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT150
    '
    HT150.Anchor = System.Windows.Forms.AnchorStyles.None
    HT150.Location = New System.Drawing.Point(1712, 861)
    HT150.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT150.Name = "HT150"
    HT150.Size = New System.Drawing.Size(59, 22)
    HT150.TabIndex = 2350
    HT150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT149
    '
    HT149.Anchor = System.Windows.Forms.AnchorStyles.None
    HT149.Location = New System.Drawing.Point(1643, 861)
    HT149.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT149.Name = "HT149"
    HT149.Size = New System.Drawing.Size(59, 22)
    HT149.TabIndex = 2349
    HT149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT148
    '
    HT148.Anchor = System.Windows.Forms.AnchorStyles.None
    HT148.Location = New System.Drawing.Point(1574, 861)
    HT148.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT148.Name = "HT148"
    HT148.Size = New System.Drawing.Size(59, 22)
    HT148.TabIndex = 2348
    HT148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT147
    '
    HT147.Anchor = System.Windows.Forms.AnchorStyles.None
    HT147.Location = New System.Drawing.Point(1505, 861)
    HT147.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT147.Name = "HT147"
    HT147.Size = New System.Drawing.Size(59, 22)
    HT147.TabIndex = 2347
    HT147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT146
    '
    HT146.Anchor = System.Windows.Forms.AnchorStyles.None
    HT146.Location = New System.Drawing.Point(1436, 861)
    HT146.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT146.Name = "HT146"
    HT146.Size = New System.Drawing.Size(59, 22)
    HT146.TabIndex = 2346
    HT146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT145
    '
    HT145.Anchor = System.Windows.Forms.AnchorStyles.None
    HT145.Location = New System.Drawing.Point(1367, 861)
    HT145.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT145.Name = "HT145"
    HT145.Size = New System.Drawing.Size(59, 22)
    HT145.TabIndex = 2345
    HT145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT144
    '
    HT144.Anchor = System.Windows.Forms.AnchorStyles.None
    HT144.Location = New System.Drawing.Point(1298, 861)
    HT144.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT144.Name = "HT144"
    HT144.Size = New System.Drawing.Size(59, 22)
    HT144.TabIndex = 2344
    HT144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT143
    '
    HT143.Anchor = System.Windows.Forms.AnchorStyles.None
    HT143.Location = New System.Drawing.Point(1229, 861)
    HT143.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT143.Name = "HT143"
    HT143.Size = New System.Drawing.Size(59, 22)
    HT143.TabIndex = 2343
    HT143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox153
    '
    TextBox153.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox153.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox153.Location = New System.Drawing.Point(1160, 861)
    TextBox153.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox153.Name = "TextBox153"
    TextBox153.ReadOnly = True
    TextBox153.Size = New System.Drawing.Size(59, 22)
    TextBox153.TabIndex = 2292
    TextBox153.TabStop = False
    TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT142
    '
    HT142.Anchor = System.Windows.Forms.AnchorStyles.None
    HT142.Location = New System.Drawing.Point(1091, 861)
    HT142.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT142.Name = "HT142"
    HT142.Size = New System.Drawing.Size(59, 22)
    HT142.TabIndex = 2342
    HT142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT141
    '
    HT141.Anchor = System.Windows.Forms.AnchorStyles.None
    HT141.Location = New System.Drawing.Point(1022, 861)
    HT141.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT141.Name = "HT141"
    HT141.Size = New System.Drawing.Size(59, 22)
    HT141.TabIndex = 2341
    HT141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT140
    '
    HT140.Anchor = System.Windows.Forms.AnchorStyles.None
    HT140.Location = New System.Drawing.Point(953, 861)
    HT140.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT140.Name = "HT140"
    HT140.Size = New System.Drawing.Size(59, 22)
    HT140.TabIndex = 2340
    HT140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT139
    '
    HT139.Anchor = System.Windows.Forms.AnchorStyles.None
    HT139.Location = New System.Drawing.Point(884, 861)
    HT139.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT139.Name = "HT139"
    HT139.Size = New System.Drawing.Size(59, 22)
    HT139.TabIndex = 2339
    HT139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT138
    '
    HT138.Anchor = System.Windows.Forms.AnchorStyles.None
    HT138.Location = New System.Drawing.Point(815, 861)
    HT138.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT138.Name = "HT138"
    HT138.Size = New System.Drawing.Size(59, 22)
    HT138.TabIndex = 2338
    HT138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT137
    '
    HT137.Anchor = System.Windows.Forms.AnchorStyles.None
    HT137.Location = New System.Drawing.Point(746, 861)
    HT137.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT137.Name = "HT137"
    HT137.Size = New System.Drawing.Size(59, 22)
    HT137.TabIndex = 2337
    HT137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT136
    '
    HT136.Anchor = System.Windows.Forms.AnchorStyles.None
    HT136.Location = New System.Drawing.Point(677, 861)
    HT136.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT136.Name = "HT136"
    HT136.Size = New System.Drawing.Size(59, 22)
    HT136.TabIndex = 2336
    HT136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT135
    '
    HT135.Anchor = System.Windows.Forms.AnchorStyles.None
    HT135.Location = New System.Drawing.Point(608, 861)
    HT135.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT135.Name = "HT135"
    HT135.Size = New System.Drawing.Size(59, 22)
    HT135.TabIndex = 2335
    HT135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox144
    '
    TextBox144.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox144.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox144.Location = New System.Drawing.Point(1786, 817)
    TextBox144.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox144.Name = "TextBox144"
    TextBox144.ReadOnly = True
    TextBox144.Size = New System.Drawing.Size(59, 22)
    TextBox144.TabIndex = 2283
    TextBox144.TabStop = False
    TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT134
    '
    HT134.Anchor = System.Windows.Forms.AnchorStyles.None
    HT134.Location = New System.Drawing.Point(1712, 817)
    HT134.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT134.Name = "HT134"
    HT134.Size = New System.Drawing.Size(59, 22)
    HT134.TabIndex = 2334
    HT134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT133
    '
    HT133.Anchor = System.Windows.Forms.AnchorStyles.None
    HT133.Location = New System.Drawing.Point(1643, 817)
    HT133.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT133.Name = "HT133"
    HT133.Size = New System.Drawing.Size(59, 22)
    HT133.TabIndex = 2333
    HT133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT132
    '
    HT132.Anchor = System.Windows.Forms.AnchorStyles.None
    HT132.Location = New System.Drawing.Point(1574, 817)
    HT132.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT132.Name = "HT132"
    HT132.Size = New System.Drawing.Size(59, 22)
    HT132.TabIndex = 2332
    HT132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT131
    '
    HT131.Anchor = System.Windows.Forms.AnchorStyles.None
    HT131.Location = New System.Drawing.Point(1505, 817)
    HT131.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT131.Name = "HT131"
    HT131.Size = New System.Drawing.Size(59, 22)
    HT131.TabIndex = 2331
    HT131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT130
    '
    HT130.Anchor = System.Windows.Forms.AnchorStyles.None
    HT130.Location = New System.Drawing.Point(1436, 817)
    HT130.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT130.Name = "HT130"
    HT130.Size = New System.Drawing.Size(59, 22)
    HT130.TabIndex = 2330
    HT130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT129
    '
    HT129.Anchor = System.Windows.Forms.AnchorStyles.None
    HT129.Location = New System.Drawing.Point(1367, 817)
    HT129.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT129.Name = "HT129"
    HT129.Size = New System.Drawing.Size(59, 22)
    HT129.TabIndex = 2329
    HT129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT128
    '
    HT128.Anchor = System.Windows.Forms.AnchorStyles.None
    HT128.Location = New System.Drawing.Point(1298, 817)
    HT128.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT128.Name = "HT128"
    HT128.Size = New System.Drawing.Size(59, 22)
    HT128.TabIndex = 2328
    HT128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT127
    '
    HT127.Anchor = System.Windows.Forms.AnchorStyles.None
    HT127.Location = New System.Drawing.Point(1229, 817)
    HT127.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT127.Name = "HT127"
    HT127.Size = New System.Drawing.Size(59, 22)
    HT127.TabIndex = 2327
    HT127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox135
    '
    TextBox135.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox135.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox135.Location = New System.Drawing.Point(1160, 817)
    TextBox135.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox135.Name = "TextBox135"
    TextBox135.ReadOnly = True
    TextBox135.Size = New System.Drawing.Size(59, 22)
    TextBox135.TabIndex = 2274
    TextBox135.TabStop = False
    TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT126
    '
    HT126.Anchor = System.Windows.Forms.AnchorStyles.None
    HT126.Location = New System.Drawing.Point(1091, 817)
    HT126.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT126.Name = "HT126"
    HT126.Size = New System.Drawing.Size(59, 22)
    HT126.TabIndex = 2326
    HT126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT125
    '
    HT125.Anchor = System.Windows.Forms.AnchorStyles.None
    HT125.Location = New System.Drawing.Point(1022, 817)
    HT125.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT125.Name = "HT125"
    HT125.Size = New System.Drawing.Size(59, 22)
    HT125.TabIndex = 2325
    HT125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT124
    '
    HT124.Anchor = System.Windows.Forms.AnchorStyles.None
    HT124.Location = New System.Drawing.Point(953, 817)
    HT124.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT124.Name = "HT124"
    HT124.Size = New System.Drawing.Size(59, 22)
    HT124.TabIndex = 2324
    HT124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT123
    '
    HT123.Anchor = System.Windows.Forms.AnchorStyles.None
    HT123.Location = New System.Drawing.Point(884, 817)
    HT123.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT123.Name = "HT123"
    HT123.Size = New System.Drawing.Size(59, 22)
    HT123.TabIndex = 2323
    HT123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT122
    '
    HT122.Anchor = System.Windows.Forms.AnchorStyles.None
    HT122.Location = New System.Drawing.Point(815, 817)
    HT122.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT122.Name = "HT122"
    HT122.Size = New System.Drawing.Size(59, 22)
    HT122.TabIndex = 2322
    HT122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT121
    '
    HT121.Anchor = System.Windows.Forms.AnchorStyles.None
    HT121.Location = New System.Drawing.Point(746, 817)
    HT121.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT121.Name = "HT121"
    HT121.Size = New System.Drawing.Size(59, 22)
    HT121.TabIndex = 2321
    HT121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT120
    '
    HT120.Anchor = System.Windows.Forms.AnchorStyles.None
    HT120.Location = New System.Drawing.Point(677, 817)
    HT120.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT120.Name = "HT120"
    HT120.Size = New System.Drawing.Size(59, 22)
    HT120.TabIndex = 2320
    HT120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT119
    '
    HT119.Anchor = System.Windows.Forms.AnchorStyles.None
    HT119.Location = New System.Drawing.Point(608, 817)
    HT119.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT119.Name = "HT119"
    HT119.Size = New System.Drawing.Size(59, 22)
    HT119.TabIndex = 2319
    HT119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox126
    '
    TextBox126.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox126.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox126.Location = New System.Drawing.Point(1786, 773)
    TextBox126.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox126.Name = "TextBox126"
    TextBox126.ReadOnly = True
    TextBox126.Size = New System.Drawing.Size(59, 22)
    TextBox126.TabIndex = 2265
    TextBox126.TabStop = False
    TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT118
    '
    HT118.Anchor = System.Windows.Forms.AnchorStyles.None
    HT118.Location = New System.Drawing.Point(1712, 773)
    HT118.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT118.Name = "HT118"
    HT118.Size = New System.Drawing.Size(59, 22)
    HT118.TabIndex = 2318
    HT118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT117
    '
    HT117.Anchor = System.Windows.Forms.AnchorStyles.None
    HT117.Location = New System.Drawing.Point(1643, 773)
    HT117.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT117.Name = "HT117"
    HT117.Size = New System.Drawing.Size(59, 22)
    HT117.TabIndex = 2317
    HT117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT116
    '
    HT116.Anchor = System.Windows.Forms.AnchorStyles.None
    HT116.Location = New System.Drawing.Point(1574, 773)
    HT116.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT116.Name = "HT116"
    HT116.Size = New System.Drawing.Size(59, 22)
    HT116.TabIndex = 2316
    HT116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT115
    '
    HT115.Anchor = System.Windows.Forms.AnchorStyles.None
    HT115.Location = New System.Drawing.Point(1505, 773)
    HT115.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT115.Name = "HT115"
    HT115.Size = New System.Drawing.Size(59, 22)
    HT115.TabIndex = 2315
    HT115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT114
    '
    HT114.Anchor = System.Windows.Forms.AnchorStyles.None
    HT114.Location = New System.Drawing.Point(1436, 773)
    HT114.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT114.Name = "HT114"
    HT114.Size = New System.Drawing.Size(59, 22)
    HT114.TabIndex = 2314
    HT114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT113
    '
    HT113.Anchor = System.Windows.Forms.AnchorStyles.None
    HT113.Location = New System.Drawing.Point(1367, 773)
    HT113.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT113.Name = "HT113"
    HT113.Size = New System.Drawing.Size(59, 22)
    HT113.TabIndex = 2313
    HT113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT112
    '
    HT112.Anchor = System.Windows.Forms.AnchorStyles.None
    HT112.Location = New System.Drawing.Point(1298, 773)
    HT112.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT112.Name = "HT112"
    HT112.Size = New System.Drawing.Size(59, 22)
    HT112.TabIndex = 2312
    HT112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT111
    '
    HT111.Anchor = System.Windows.Forms.AnchorStyles.None
    HT111.Location = New System.Drawing.Point(1229, 773)
    HT111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT111.Name = "HT111"
    HT111.Size = New System.Drawing.Size(59, 22)
    HT111.TabIndex = 2311
    HT111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox117
    '
    TextBox117.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox117.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox117.Location = New System.Drawing.Point(1160, 773)
    TextBox117.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox117.Name = "TextBox117"
    TextBox117.ReadOnly = True
    TextBox117.Size = New System.Drawing.Size(59, 22)
    TextBox117.TabIndex = 2256
    TextBox117.TabStop = False
    TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT110
    '
    HT110.Anchor = System.Windows.Forms.AnchorStyles.None
    HT110.Location = New System.Drawing.Point(1091, 773)
    HT110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT110.Name = "HT110"
    HT110.Size = New System.Drawing.Size(59, 22)
    HT110.TabIndex = 2310
    HT110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT109
    '
    HT109.Anchor = System.Windows.Forms.AnchorStyles.None
    HT109.Location = New System.Drawing.Point(1022, 773)
    HT109.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT109.Name = "HT109"
    HT109.Size = New System.Drawing.Size(59, 22)
    HT109.TabIndex = 2309
    HT109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT108
    '
    HT108.Anchor = System.Windows.Forms.AnchorStyles.None
    HT108.Location = New System.Drawing.Point(953, 773)
    HT108.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT108.Name = "HT108"
    HT108.Size = New System.Drawing.Size(59, 22)
    HT108.TabIndex = 2308
    HT108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT107
    '
    HT107.Anchor = System.Windows.Forms.AnchorStyles.None
    HT107.Location = New System.Drawing.Point(884, 773)
    HT107.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT107.Name = "HT107"
    HT107.Size = New System.Drawing.Size(59, 22)
    HT107.TabIndex = 2307
    HT107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT106
    '
    HT106.Anchor = System.Windows.Forms.AnchorStyles.None
    HT106.Location = New System.Drawing.Point(815, 773)
    HT106.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT106.Name = "HT106"
    HT106.Size = New System.Drawing.Size(59, 22)
    HT106.TabIndex = 2306
    HT106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT105
    '
    HT105.Anchor = System.Windows.Forms.AnchorStyles.None
    HT105.Location = New System.Drawing.Point(746, 773)
    HT105.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT105.Name = "HT105"
    HT105.Size = New System.Drawing.Size(59, 22)
    HT105.TabIndex = 2305
    HT105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'HT104
    '
    HT104.Anchor = System.Windows.Forms.AnchorStyles.None
    HT104.Location = New System.Drawing.Point(677, 773)
    HT104.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    HT104.Name = "HT104"
    HT104.Size = New System.Drawing.Size(59, 22)
    HT104.TabIndex = 2304
    HT104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox114
    '
    TextBox114.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox114.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox114.Location = New System.Drawing.Point(1574, 421)
    TextBox114.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox114.Name = "TextBox114"
    TextBox114.ReadOnly = True
    TextBox114.Size = New System.Drawing.Size(59, 22)
    TextBox114.TabIndex = 2238
    TextBox114.TabStop = False
    TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox113
    '
    TextBox113.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox113.Location = New System.Drawing.Point(1505, 421)
    TextBox113.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox113.Name = "TextBox113"
    TextBox113.ReadOnly = True
    TextBox113.Size = New System.Drawing.Size(59, 22)
    TextBox113.TabIndex = 2237
    TextBox113.TabStop = False
    TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox112
    '
    TextBox112.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox112.Location = New System.Drawing.Point(1436, 421)
    TextBox112.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox112.Name = "TextBox112"
    TextBox112.ReadOnly = True
    TextBox112.Size = New System.Drawing.Size(59, 22)
    TextBox112.TabIndex = 2236
    TextBox112.TabStop = False
    TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox111
    '
    TextBox111.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox111.Location = New System.Drawing.Point(1367, 421)
    TextBox111.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox111.Name = "TextBox111"
    TextBox111.ReadOnly = True
    TextBox111.Size = New System.Drawing.Size(59, 22)
    TextBox111.TabIndex = 2235
    TextBox111.TabStop = False
    TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox110
    '
    TextBox110.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox110.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox110.Location = New System.Drawing.Point(1298, 421)
    TextBox110.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox110.Name = "TextBox110"
    TextBox110.ReadOnly = True
    TextBox110.Size = New System.Drawing.Size(59, 22)
    TextBox110.TabIndex = 2234
    TextBox110.TabStop = False
    TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox109
    '
    TextBox109.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox109.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox109.Location = New System.Drawing.Point(1229, 421)
    TextBox109.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox109.Name = "TextBox109"
    TextBox109.ReadOnly = True
    TextBox109.Size = New System.Drawing.Size(59, 22)
    TextBox109.TabIndex = 2233
    TextBox109.TabStop = False
    TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox108
    '
    TextBox108.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox108.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox108.Location = New System.Drawing.Point(953, 421)
    TextBox108.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox108.Name = "TextBox108"
    TextBox108.ReadOnly = True
    TextBox108.Size = New System.Drawing.Size(59, 22)
    TextBox108.TabIndex = 2232
    TextBox108.TabStop = False
    TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox107
    '
    TextBox107.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox107.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox107.Location = New System.Drawing.Point(884, 421)
    TextBox107.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox107.Name = "TextBox107"
    TextBox107.ReadOnly = True
    TextBox107.Size = New System.Drawing.Size(59, 22)
    TextBox107.TabIndex = 2231
    TextBox107.TabStop = False
    TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox106
    '
    TextBox106.Anchor = System.Windows.Forms.AnchorStyles.None
    TextBox106.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    TextBox106.Location = New System.Drawing.Point(815, 421)
    TextBox106.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
    TextBox106.Name = "TextBox106"
  End Sub
End Class
