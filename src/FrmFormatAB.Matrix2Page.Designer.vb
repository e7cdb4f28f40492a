Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'Label165
        '
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(48, 23)
        Me.Label165.TabIndex = 234
        Me.Label165.Text = "C4"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Me.Label166.Location = New System.Drawing.Point(8, 104)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(48, 23)
        Me.Label166.TabIndex = 233
        Me.Label166.Text = "C3"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.Location = New System.Drawing.Point(8, 80)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(48, 23)
        Me.Label167.TabIndex = 232
        Me.Label167.Text = "C2"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(8, 56)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(48, 23)
        Me.Label168.TabIndex = 231
        Me.Label168.Text = "C1"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.Location = New System.Drawing.Point(8, 32)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(48, 23)
        Me.Label169.TabIndex = 230
        Me.Label169.Text = "C0"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(856, 8)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(56, 23)
        Me.Label144.TabIndex = 65
        Me.Label144.Text = "R7"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(744, 8)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(56, 23)
        Me.Label145.TabIndex = 64
        Me.Label145.Text = "R6"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(632, 8)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(56, 23)
        Me.Label146.TabIndex = 63
        Me.Label146.Text = "R5"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(520, 8)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(56, 23)
        Me.Label147.TabIndex = 62
        Me.Label147.Text = "R4"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(408, 8)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(56, 23)
        Me.Label148.TabIndex = 61
        Me.Label148.Text = "R3"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(296, 8)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(56, 23)
        Me.Label149.TabIndex = 60
        Me.Label149.Text = "R2"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(184, 8)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(56, 23)
        Me.Label150.TabIndex = 59
        Me.Label150.Text = "R1"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(72, 8)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(56, 23)
        Me.Label151.TabIndex = 58
        Me.Label151.Text = "R0"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix2Key145
        '
        Me.UcfabMatrix2Key145.Location = New System.Drawing.Point(856, 488)
        Me.UcfabMatrix2Key145.Name = "UcfabMatrix2Key145"
        Me.UcfabMatrix2Key145.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key145.TabIndex = 409
        Me.UcfabMatrix2Key145.Tag = "9F"
        '
        'UcfabMatrix2Key146
        '
        Me.UcfabMatrix2Key146.Location = New System.Drawing.Point(744, 488)
        Me.UcfabMatrix2Key146.Name = "UcfabMatrix2Key146"
        Me.UcfabMatrix2Key146.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key146.TabIndex = 408
        Me.UcfabMatrix2Key146.Tag = "9E"
        '
        'UcfabMatrix2Key147
        '
        Me.UcfabMatrix2Key147.Location = New System.Drawing.Point(632, 488)
        Me.UcfabMatrix2Key147.Name = "UcfabMatrix2Key147"
        Me.UcfabMatrix2Key147.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key147.TabIndex = 407
        Me.UcfabMatrix2Key147.Tag = "9D"
        '
        'UcfabMatrix2Key148
        '
        Me.UcfabMatrix2Key148.Location = New System.Drawing.Point(520, 488)
        Me.UcfabMatrix2Key148.Name = "UcfabMatrix2Key148"
        Me.UcfabMatrix2Key148.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key148.TabIndex = 406
        Me.UcfabMatrix2Key148.Tag = "9C"
        '
        'UcfabMatrix2Key149
        '
        Me.UcfabMatrix2Key149.Location = New System.Drawing.Point(408, 488)
        Me.UcfabMatrix2Key149.Name = "UcfabMatrix2Key149"
        Me.UcfabMatrix2Key149.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key149.TabIndex = 405
        Me.UcfabMatrix2Key149.Tag = "9B"
        '
        'UcfabMatrix2Key150
        '
        Me.UcfabMatrix2Key150.Location = New System.Drawing.Point(296, 488)
        Me.UcfabMatrix2Key150.Name = "UcfabMatrix2Key150"
        Me.UcfabMatrix2Key150.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key150.TabIndex = 404
        Me.UcfabMatrix2Key150.Tag = "9A"
        '
        'UcfabMatrix2Key151
        '
        Me.UcfabMatrix2Key151.Location = New System.Drawing.Point(184, 488)
        Me.UcfabMatrix2Key151.Name = "UcfabMatrix2Key151"
        Me.UcfabMatrix2Key151.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key151.TabIndex = 403
        Me.UcfabMatrix2Key151.Tag = "99"
        '
        'UcfabMatrix2Key152
        '
        Me.UcfabMatrix2Key152.Location = New System.Drawing.Point(72, 488)
        Me.UcfabMatrix2Key152.Name = "UcfabMatrix2Key152"
        Me.UcfabMatrix2Key152.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key152.TabIndex = 402
        Me.UcfabMatrix2Key152.Tag = "98"
        '
        'UcfabMatrix2Key153
        '
        Me.UcfabMatrix2Key153.Location = New System.Drawing.Point(856, 464)
        Me.UcfabMatrix2Key153.Name = "UcfabMatrix2Key153"
        Me.UcfabMatrix2Key153.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key153.TabIndex = 401
        Me.UcfabMatrix2Key153.Tag = "97"
        '
        'UcfabMatrix2Key154
        '
        Me.UcfabMatrix2Key154.Location = New System.Drawing.Point(744, 464)
        Me.UcfabMatrix2Key154.Name = "UcfabMatrix2Key154"
        Me.UcfabMatrix2Key154.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key154.TabIndex = 400
        Me.UcfabMatrix2Key154.Tag = "96"
        '
        'UcfabMatrix2Key155
        '
        Me.UcfabMatrix2Key155.Location = New System.Drawing.Point(632, 464)
        Me.UcfabMatrix2Key155.Name = "UcfabMatrix2Key155"
        Me.UcfabMatrix2Key155.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key155.TabIndex = 399
        Me.UcfabMatrix2Key155.Tag = "95"
        '
        'UcfabMatrix2Key156
        '
        Me.UcfabMatrix2Key156.Location = New System.Drawing.Point(520, 464)
        Me.UcfabMatrix2Key156.Name = "UcfabMatrix2Key156"
        Me.UcfabMatrix2Key156.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key156.TabIndex = 398
        Me.UcfabMatrix2Key156.Tag = "94"
        '
        'UcfabMatrix2Key157
        '
        Me.UcfabMatrix2Key157.Location = New System.Drawing.Point(408, 464)
        Me.UcfabMatrix2Key157.Name = "UcfabMatrix2Key157"
        Me.UcfabMatrix2Key157.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key157.TabIndex = 397
        Me.UcfabMatrix2Key157.Tag = "93"
        '
        'UcfabMatrix2Key158
        '
        Me.UcfabMatrix2Key158.Location = New System.Drawing.Point(296, 464)
        Me.UcfabMatrix2Key158.Name = "UcfabMatrix2Key158"
        Me.UcfabMatrix2Key158.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key158.TabIndex = 396
        Me.UcfabMatrix2Key158.Tag = "92"
        '
        'UcfabMatrix2Key159
        '
        Me.UcfabMatrix2Key159.Location = New System.Drawing.Point(184, 464)
        Me.UcfabMatrix2Key159.Name = "UcfabMatrix2Key159"
        Me.UcfabMatrix2Key159.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key159.TabIndex = 395
        Me.UcfabMatrix2Key159.Tag = "91"
        '
        'UcfabMatrix2Key160
        '
        Me.UcfabMatrix2Key160.Location = New System.Drawing.Point(72, 464)
        Me.UcfabMatrix2Key160.Name = "UcfabMatrix2Key160"
        Me.UcfabMatrix2Key160.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key160.TabIndex = 394
        Me.UcfabMatrix2Key160.Tag = "90"
        '
        'UcfabMatrix2Key137
        '
        Me.UcfabMatrix2Key137.Location = New System.Drawing.Point(856, 440)
        Me.UcfabMatrix2Key137.Name = "UcfabMatrix2Key137"
        Me.UcfabMatrix2Key137.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key137.TabIndex = 391
        Me.UcfabMatrix2Key137.Tag = "8F"
        '
        'UcfabMatrix2Key138
        '
        Me.UcfabMatrix2Key138.Location = New System.Drawing.Point(744, 440)
        Me.UcfabMatrix2Key138.Name = "UcfabMatrix2Key138"
        Me.UcfabMatrix2Key138.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key138.TabIndex = 390
        Me.UcfabMatrix2Key138.Tag = "8E"
        '
        'UcfabMatrix2Key139
        '
        Me.UcfabMatrix2Key139.Location = New System.Drawing.Point(632, 440)
        Me.UcfabMatrix2Key139.Name = "UcfabMatrix2Key139"
        Me.UcfabMatrix2Key139.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key139.TabIndex = 389
        Me.UcfabMatrix2Key139.Tag = "8D"
        '
        'UcfabMatrix2Key140
        '
        Me.UcfabMatrix2Key140.Location = New System.Drawing.Point(520, 440)
        Me.UcfabMatrix2Key140.Name = "UcfabMatrix2Key140"
        Me.UcfabMatrix2Key140.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key140.TabIndex = 388
        Me.UcfabMatrix2Key140.Tag = "8C"
        '
        'UcfabMatrix2Key141
        '
        Me.UcfabMatrix2Key141.Location = New System.Drawing.Point(408, 440)
        Me.UcfabMatrix2Key141.Name = "UcfabMatrix2Key141"
        Me.UcfabMatrix2Key141.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key141.TabIndex = 387
        Me.UcfabMatrix2Key141.Tag = "8B"
        '
        'UcfabMatrix2Key142
        '
        Me.UcfabMatrix2Key142.Location = New System.Drawing.Point(296, 440)
        Me.UcfabMatrix2Key142.Name = "UcfabMatrix2Key142"
        Me.UcfabMatrix2Key142.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key142.TabIndex = 386
        Me.UcfabMatrix2Key142.Tag = "8A"
        '
        'UcfabMatrix2Key143
        '
        Me.UcfabMatrix2Key143.Location = New System.Drawing.Point(184, 440)
        Me.UcfabMatrix2Key143.Name = "UcfabMatrix2Key143"
        Me.UcfabMatrix2Key143.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key143.TabIndex = 385
        Me.UcfabMatrix2Key143.Tag = "89"
        '
        'UcfabMatrix2Key144
        '
        Me.UcfabMatrix2Key144.Location = New System.Drawing.Point(72, 440)
        Me.UcfabMatrix2Key144.Name = "UcfabMatrix2Key144"
        Me.UcfabMatrix2Key144.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key144.TabIndex = 384
        Me.UcfabMatrix2Key144.Tag = "88"
        '
        'UcfabMatrix2Key129
        '
        Me.UcfabMatrix2Key129.Location = New System.Drawing.Point(856, 416)
        Me.UcfabMatrix2Key129.Name = "UcfabMatrix2Key129"
        Me.UcfabMatrix2Key129.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key129.TabIndex = 383
        Me.UcfabMatrix2Key129.Tag = "87"
        '
        'UcfabMatrix2Key130
        '
        Me.UcfabMatrix2Key130.Location = New System.Drawing.Point(744, 416)
        Me.UcfabMatrix2Key130.Name = "UcfabMatrix2Key130"
        Me.UcfabMatrix2Key130.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key130.TabIndex = 382
        Me.UcfabMatrix2Key130.Tag = "86"
        '
        'UcfabMatrix2Key131
        '
        Me.UcfabMatrix2Key131.Location = New System.Drawing.Point(632, 416)
        Me.UcfabMatrix2Key131.Name = "UcfabMatrix2Key131"
        Me.UcfabMatrix2Key131.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key131.TabIndex = 381
        Me.UcfabMatrix2Key131.Tag = "85"
        '
        'UcfabMatrix2Key132
        '
        Me.UcfabMatrix2Key132.Location = New System.Drawing.Point(520, 416)
        Me.UcfabMatrix2Key132.Name = "UcfabMatrix2Key132"
        Me.UcfabMatrix2Key132.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key132.TabIndex = 380
        Me.UcfabMatrix2Key132.Tag = "84"
        '
        'UcfabMatrix2Key133
        '
        Me.UcfabMatrix2Key133.Location = New System.Drawing.Point(408, 416)
        Me.UcfabMatrix2Key133.Name = "UcfabMatrix2Key133"
        Me.UcfabMatrix2Key133.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key133.TabIndex = 379
        Me.UcfabMatrix2Key133.Tag = "83"
        '
        'UcfabMatrix2Key134
        '
        Me.UcfabMatrix2Key134.Location = New System.Drawing.Point(296, 416)
        Me.UcfabMatrix2Key134.Name = "UcfabMatrix2Key134"
        Me.UcfabMatrix2Key134.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key134.TabIndex = 378
        Me.UcfabMatrix2Key134.Tag = "82"
        '
        'UcfabMatrix2Key135
        '
        Me.UcfabMatrix2Key135.Location = New System.Drawing.Point(184, 416)
        Me.UcfabMatrix2Key135.Name = "UcfabMatrix2Key135"
        Me.UcfabMatrix2Key135.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key135.TabIndex = 377
        Me.UcfabMatrix2Key135.Tag = "81"
        '
        'UcfabMatrix2Key136
        '
        Me.UcfabMatrix2Key136.Location = New System.Drawing.Point(72, 416)
        Me.UcfabMatrix2Key136.Name = "UcfabMatrix2Key136"
        Me.UcfabMatrix2Key136.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key136.TabIndex = 376
        Me.UcfabMatrix2Key136.Tag = "80"
        '
        'UcfabMatrix2Key121
        '
        Me.UcfabMatrix2Key121.Location = New System.Drawing.Point(856, 392)
        Me.UcfabMatrix2Key121.Name = "UcfabMatrix2Key121"
        Me.UcfabMatrix2Key121.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key121.TabIndex = 375
        Me.UcfabMatrix2Key121.Tag = "7F"
        '
        'UcfabMatrix2Key122
        '
        Me.UcfabMatrix2Key122.Location = New System.Drawing.Point(744, 392)
        Me.UcfabMatrix2Key122.Name = "UcfabMatrix2Key122"
        Me.UcfabMatrix2Key122.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key122.TabIndex = 374
        Me.UcfabMatrix2Key122.Tag = "7E"
        '
        'UcfabMatrix2Key123
        '
        Me.UcfabMatrix2Key123.Location = New System.Drawing.Point(632, 392)
        Me.UcfabMatrix2Key123.Name = "UcfabMatrix2Key123"
        Me.UcfabMatrix2Key123.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key123.TabIndex = 373
        Me.UcfabMatrix2Key123.Tag = "7D"
        '
        'UcfabMatrix2Key124
        '
        Me.UcfabMatrix2Key124.Location = New System.Drawing.Point(520, 392)
        Me.UcfabMatrix2Key124.Name = "UcfabMatrix2Key124"
        Me.UcfabMatrix2Key124.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key124.TabIndex = 372
        Me.UcfabMatrix2Key124.Tag = "7C"
        '
        'UcfabMatrix2Key125
        '
        Me.UcfabMatrix2Key125.Location = New System.Drawing.Point(408, 392)
        Me.UcfabMatrix2Key125.Name = "UcfabMatrix2Key125"
        Me.UcfabMatrix2Key125.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key125.TabIndex = 371
        Me.UcfabMatrix2Key125.Tag = "7B"
        '
        'UcfabMatrix2Key126
        '
        Me.UcfabMatrix2Key126.Location = New System.Drawing.Point(296, 392)
        Me.UcfabMatrix2Key126.Name = "UcfabMatrix2Key126"
        Me.UcfabMatrix2Key126.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key126.TabIndex = 370
        Me.UcfabMatrix2Key126.Tag = "7A"
        '
        'UcfabMatrix2Key127
        '
        Me.UcfabMatrix2Key127.Location = New System.Drawing.Point(184, 392)
        Me.UcfabMatrix2Key127.Name = "UcfabMatrix2Key127"
        Me.UcfabMatrix2Key127.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key127.TabIndex = 369
        Me.UcfabMatrix2Key127.Tag = "79"
        '
        'UcfabMatrix2Key128
        '
        Me.UcfabMatrix2Key128.Location = New System.Drawing.Point(72, 392)
        Me.UcfabMatrix2Key128.Name = "UcfabMatrix2Key128"
        Me.UcfabMatrix2Key128.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key128.TabIndex = 368
        Me.UcfabMatrix2Key128.Tag = "78"
        '
        'UcfabMatrix2Key113
        '
        Me.UcfabMatrix2Key113.Location = New System.Drawing.Point(856, 368)
        Me.UcfabMatrix2Key113.Name = "UcfabMatrix2Key113"
        Me.UcfabMatrix2Key113.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key113.TabIndex = 367
        Me.UcfabMatrix2Key113.Tag = "77"
        '
        'UcfabMatrix2Key114
        '
        Me.UcfabMatrix2Key114.Location = New System.Drawing.Point(744, 368)
        Me.UcfabMatrix2Key114.Name = "UcfabMatrix2Key114"
        Me.UcfabMatrix2Key114.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key114.TabIndex = 366
        Me.UcfabMatrix2Key114.Tag = "76"
        '
        'UcfabMatrix2Key115
        '
        Me.UcfabMatrix2Key115.Location = New System.Drawing.Point(632, 368)
        Me.UcfabMatrix2Key115.Name = "UcfabMatrix2Key115"
        Me.UcfabMatrix2Key115.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key115.TabIndex = 365
        Me.UcfabMatrix2Key115.Tag = "75"
        '
        'UcfabMatrix2Key116
        '
        Me.UcfabMatrix2Key116.Location = New System.Drawing.Point(520, 368)
        Me.UcfabMatrix2Key116.Name = "UcfabMatrix2Key116"
        Me.UcfabMatrix2Key116.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key116.TabIndex = 364
        Me.UcfabMatrix2Key116.Tag = "74"
        '
        'UcfabMatrix2Key117
        '
        Me.UcfabMatrix2Key117.Location = New System.Drawing.Point(408, 368)
        Me.UcfabMatrix2Key117.Name = "UcfabMatrix2Key117"
        Me.UcfabMatrix2Key117.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key117.TabIndex = 363
        Me.UcfabMatrix2Key117.Tag = "73"
        '
        'UcfabMatrix2Key118
        '
        Me.UcfabMatrix2Key118.Location = New System.Drawing.Point(296, 368)
        Me.UcfabMatrix2Key118.Name = "UcfabMatrix2Key118"
        Me.UcfabMatrix2Key118.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key118.TabIndex = 362
        Me.UcfabMatrix2Key118.Tag = "72"
        '
        'UcfabMatrix2Key119
        '
        Me.UcfabMatrix2Key119.Location = New System.Drawing.Point(184, 368)
        Me.UcfabMatrix2Key119.Name = "UcfabMatrix2Key119"
        Me.UcfabMatrix2Key119.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key119.TabIndex = 361
        Me.UcfabMatrix2Key119.Tag = "71"
        '
        'UcfabMatrix2Key120
        '
        Me.UcfabMatrix2Key120.Location = New System.Drawing.Point(72, 368)
        Me.UcfabMatrix2Key120.Name = "UcfabMatrix2Key120"
        Me.UcfabMatrix2Key120.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key120.TabIndex = 360
        Me.UcfabMatrix2Key120.Tag = "70"
        '
        'UcfabMatrix2Key105
        '
        Me.UcfabMatrix2Key105.Location = New System.Drawing.Point(856, 344)
        Me.UcfabMatrix2Key105.Name = "UcfabMatrix2Key105"
        Me.UcfabMatrix2Key105.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key105.TabIndex = 359
        Me.UcfabMatrix2Key105.Tag = "6F"
        '
        'UcfabMatrix2Key106
        '
        Me.UcfabMatrix2Key106.Location = New System.Drawing.Point(744, 344)
        Me.UcfabMatrix2Key106.Name = "UcfabMatrix2Key106"
        Me.UcfabMatrix2Key106.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key106.TabIndex = 358
        Me.UcfabMatrix2Key106.Tag = "6E"
        '
        'UcfabMatrix2Key107
        '
        Me.UcfabMatrix2Key107.Location = New System.Drawing.Point(632, 344)
        Me.UcfabMatrix2Key107.Name = "UcfabMatrix2Key107"
        Me.UcfabMatrix2Key107.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key107.TabIndex = 357
        Me.UcfabMatrix2Key107.Tag = "6D"
        '
        'UcfabMatrix2Key108
        '
        Me.UcfabMatrix2Key108.Location = New System.Drawing.Point(520, 344)
        Me.UcfabMatrix2Key108.Name = "UcfabMatrix2Key108"
        Me.UcfabMatrix2Key108.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key108.TabIndex = 356
        Me.UcfabMatrix2Key108.Tag = "6C"
        '
        'UcfabMatrix2Key109
        '
        Me.UcfabMatrix2Key109.Location = New System.Drawing.Point(408, 344)
        Me.UcfabMatrix2Key109.Name = "UcfabMatrix2Key109"
        Me.UcfabMatrix2Key109.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key109.TabIndex = 355
        Me.UcfabMatrix2Key109.Tag = "6B"
        '
        'UcfabMatrix2Key110
        '
        Me.UcfabMatrix2Key110.Location = New System.Drawing.Point(296, 344)
        Me.UcfabMatrix2Key110.Name = "UcfabMatrix2Key110"
        Me.UcfabMatrix2Key110.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key110.TabIndex = 354
        Me.UcfabMatrix2Key110.Tag = "6A"
        '
        'UcfabMatrix2Key111
        '
        Me.UcfabMatrix2Key111.Location = New System.Drawing.Point(184, 344)
        Me.UcfabMatrix2Key111.Name = "UcfabMatrix2Key111"
        Me.UcfabMatrix2Key111.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key111.TabIndex = 353
        Me.UcfabMatrix2Key111.Tag = "69"
        '
        'UcfabMatrix2Key112
        '
        Me.UcfabMatrix2Key112.Location = New System.Drawing.Point(72, 344)
        Me.UcfabMatrix2Key112.Name = "UcfabMatrix2Key112"
        Me.UcfabMatrix2Key112.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key112.TabIndex = 352
        Me.UcfabMatrix2Key112.Tag = "68"
        '
        'UcfabMatrix2Key97
        '
        Me.UcfabMatrix2Key97.Location = New System.Drawing.Point(856, 320)
        Me.UcfabMatrix2Key97.Name = "UcfabMatrix2Key97"
        Me.UcfabMatrix2Key97.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key97.TabIndex = 351
        Me.UcfabMatrix2Key97.Tag = "67"
        '
        'UcfabMatrix2Key98
        '
        Me.UcfabMatrix2Key98.Location = New System.Drawing.Point(744, 320)
        Me.UcfabMatrix2Key98.Name = "UcfabMatrix2Key98"
        Me.UcfabMatrix2Key98.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key98.TabIndex = 350
        Me.UcfabMatrix2Key98.Tag = "66"
        '
        'UcfabMatrix2Key99
        '
        Me.UcfabMatrix2Key99.Location = New System.Drawing.Point(632, 320)
        Me.UcfabMatrix2Key99.Name = "UcfabMatrix2Key99"
        Me.UcfabMatrix2Key99.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key99.TabIndex = 349
        Me.UcfabMatrix2Key99.Tag = "65"
        '
        'UcfabMatrix2Key100
        '
        Me.UcfabMatrix2Key100.Location = New System.Drawing.Point(520, 320)
        Me.UcfabMatrix2Key100.Name = "UcfabMatrix2Key100"
        Me.UcfabMatrix2Key100.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key100.TabIndex = 348
        Me.UcfabMatrix2Key100.Tag = "64"
        '
        'UcfabMatrix2Key101
        '
        Me.UcfabMatrix2Key101.Location = New System.Drawing.Point(408, 320)
        Me.UcfabMatrix2Key101.Name = "UcfabMatrix2Key101"
        Me.UcfabMatrix2Key101.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key101.TabIndex = 347
        Me.UcfabMatrix2Key101.Tag = "63"
        '
        'UcfabMatrix2Key102
        '
        Me.UcfabMatrix2Key102.Location = New System.Drawing.Point(296, 320)
        Me.UcfabMatrix2Key102.Name = "UcfabMatrix2Key102"
        Me.UcfabMatrix2Key102.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key102.TabIndex = 346
        Me.UcfabMatrix2Key102.Tag = "62"
        '
        'UcfabMatrix2Key103
        '
        Me.UcfabMatrix2Key103.Location = New System.Drawing.Point(184, 320)
        Me.UcfabMatrix2Key103.Name = "UcfabMatrix2Key103"
        Me.UcfabMatrix2Key103.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key103.TabIndex = 345
        Me.UcfabMatrix2Key103.Tag = "61"
        '
        'UcfabMatrix2Key104
        '
        Me.UcfabMatrix2Key104.Location = New System.Drawing.Point(72, 320)
        Me.UcfabMatrix2Key104.Name = "UcfabMatrix2Key104"
        Me.UcfabMatrix2Key104.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key104.TabIndex = 344
        Me.UcfabMatrix2Key104.Tag = "60"
        '
        'UcfabMatrix2Key89
        '
        Me.UcfabMatrix2Key89.Location = New System.Drawing.Point(856, 296)
        Me.UcfabMatrix2Key89.Name = "UcfabMatrix2Key89"
        Me.UcfabMatrix2Key89.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key89.TabIndex = 343
        Me.UcfabMatrix2Key89.Tag = "5F"
        '
        'UcfabMatrix2Key90
        '
        Me.UcfabMatrix2Key90.Location = New System.Drawing.Point(744, 296)
        Me.UcfabMatrix2Key90.Name = "UcfabMatrix2Key90"
        Me.UcfabMatrix2Key90.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key90.TabIndex = 342
        Me.UcfabMatrix2Key90.Tag = "5E"
        '
        'UcfabMatrix2Key91
        '
        Me.UcfabMatrix2Key91.Location = New System.Drawing.Point(632, 296)
        Me.UcfabMatrix2Key91.Name = "UcfabMatrix2Key91"
        Me.UcfabMatrix2Key91.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key91.TabIndex = 341
        Me.UcfabMatrix2Key91.Tag = "5D"
        '
        'UcfabMatrix2Key92
        '
        Me.UcfabMatrix2Key92.Location = New System.Drawing.Point(520, 296)
        Me.UcfabMatrix2Key92.Name = "UcfabMatrix2Key92"
        Me.UcfabMatrix2Key92.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key92.TabIndex = 340
        Me.UcfabMatrix2Key92.Tag = "5C"
        '
        'UcfabMatrix2Key93
        '
        Me.UcfabMatrix2Key93.Location = New System.Drawing.Point(408, 296)
        Me.UcfabMatrix2Key93.Name = "UcfabMatrix2Key93"
        Me.UcfabMatrix2Key93.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key93.TabIndex = 339
        Me.UcfabMatrix2Key93.Tag = "5B"
        '
        'UcfabMatrix2Key94
        '
        Me.UcfabMatrix2Key94.Location = New System.Drawing.Point(296, 296)
        Me.UcfabMatrix2Key94.Name = "UcfabMatrix2Key94"
        Me.UcfabMatrix2Key94.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key94.TabIndex = 338
        Me.UcfabMatrix2Key94.Tag = "5A"
        '
        'UcfabMatrix2Key95
        '
        Me.UcfabMatrix2Key95.Location = New System.Drawing.Point(184, 296)
        Me.UcfabMatrix2Key95.Name = "UcfabMatrix2Key95"
        Me.UcfabMatrix2Key95.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key95.TabIndex = 337
        Me.UcfabMatrix2Key95.Tag = "59"
        '
        'UcfabMatrix2Key96
        '
        Me.UcfabMatrix2Key96.Location = New System.Drawing.Point(72, 296)
        Me.UcfabMatrix2Key96.Name = "UcfabMatrix2Key96"
        Me.UcfabMatrix2Key96.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key96.TabIndex = 336
        Me.UcfabMatrix2Key96.Tag = "58"
        '
        'UcfabMatrix2Key81
        '
        Me.UcfabMatrix2Key81.Location = New System.Drawing.Point(856, 272)
        Me.UcfabMatrix2Key81.Name = "UcfabMatrix2Key81"
        Me.UcfabMatrix2Key81.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key81.TabIndex = 335
        Me.UcfabMatrix2Key81.Tag = "57"
        '
        'UcfabMatrix2Key82
        '
        Me.UcfabMatrix2Key82.Location = New System.Drawing.Point(744, 272)
        Me.UcfabMatrix2Key82.Name = "UcfabMatrix2Key82"
        Me.UcfabMatrix2Key82.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key82.TabIndex = 334
        Me.UcfabMatrix2Key82.Tag = "56"
        '
        'UcfabMatrix2Key83
        '
        Me.UcfabMatrix2Key83.Location = New System.Drawing.Point(632, 272)
        Me.UcfabMatrix2Key83.Name = "UcfabMatrix2Key83"
        Me.UcfabMatrix2Key83.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key83.TabIndex = 333
        Me.UcfabMatrix2Key83.Tag = "55"
        '
        'UcfabMatrix2Key84
        '
        Me.UcfabMatrix2Key84.Location = New System.Drawing.Point(520, 272)
        Me.UcfabMatrix2Key84.Name = "UcfabMatrix2Key84"
        Me.UcfabMatrix2Key84.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key84.TabIndex = 332
        Me.UcfabMatrix2Key84.Tag = "54"
        '
        'UcfabMatrix2Key85
        '
        Me.UcfabMatrix2Key85.Location = New System.Drawing.Point(408, 272)
        Me.UcfabMatrix2Key85.Name = "UcfabMatrix2Key85"
        Me.UcfabMatrix2Key85.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key85.TabIndex = 331
        Me.UcfabMatrix2Key85.Tag = "53"
        '
        'UcfabMatrix2Key86
        '
        Me.UcfabMatrix2Key86.Location = New System.Drawing.Point(296, 272)
        Me.UcfabMatrix2Key86.Name = "UcfabMatrix2Key86"
        Me.UcfabMatrix2Key86.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key86.TabIndex = 330
        Me.UcfabMatrix2Key86.Tag = "52"
        '
        'UcfabMatrix2Key87
        '
        Me.UcfabMatrix2Key87.Location = New System.Drawing.Point(184, 272)
        Me.UcfabMatrix2Key87.Name = "UcfabMatrix2Key87"
        Me.UcfabMatrix2Key87.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key87.TabIndex = 329
        Me.UcfabMatrix2Key87.Tag = "51"
        '
        'UcfabMatrix2Key88
        '
        Me.UcfabMatrix2Key88.Location = New System.Drawing.Point(72, 272)
        Me.UcfabMatrix2Key88.Name = "UcfabMatrix2Key88"
        Me.UcfabMatrix2Key88.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key88.TabIndex = 328
        Me.UcfabMatrix2Key88.Tag = "50"
        '
        'UcfabMatrix2Key73
        '
        Me.UcfabMatrix2Key73.Location = New System.Drawing.Point(856, 248)
        Me.UcfabMatrix2Key73.Name = "UcfabMatrix2Key73"
        Me.UcfabMatrix2Key73.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key73.TabIndex = 327
        Me.UcfabMatrix2Key73.Tag = "4F"
        '
        'UcfabMatrix2Key74
        '
        Me.UcfabMatrix2Key74.Location = New System.Drawing.Point(744, 248)
        Me.UcfabMatrix2Key74.Name = "UcfabMatrix2Key74"
        Me.UcfabMatrix2Key74.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key74.TabIndex = 326
        Me.UcfabMatrix2Key74.Tag = "4E"
        '
        'UcfabMatrix2Key75
        '
        Me.UcfabMatrix2Key75.Location = New System.Drawing.Point(632, 248)
        Me.UcfabMatrix2Key75.Name = "UcfabMatrix2Key75"
        Me.UcfabMatrix2Key75.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key75.TabIndex = 325
        Me.UcfabMatrix2Key75.Tag = "4D"
        '
        'UcfabMatrix2Key76
        '
        Me.UcfabMatrix2Key76.Location = New System.Drawing.Point(520, 248)
        Me.UcfabMatrix2Key76.Name = "UcfabMatrix2Key76"
        Me.UcfabMatrix2Key76.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key76.TabIndex = 324
        Me.UcfabMatrix2Key76.Tag = "4C"
        '
        'UcfabMatrix2Key77
        '
        Me.UcfabMatrix2Key77.Location = New System.Drawing.Point(408, 248)
        Me.UcfabMatrix2Key77.Name = "UcfabMatrix2Key77"
        Me.UcfabMatrix2Key77.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key77.TabIndex = 323
        Me.UcfabMatrix2Key77.Tag = "4B"
        '
        'UcfabMatrix2Key78
        '
        Me.UcfabMatrix2Key78.Location = New System.Drawing.Point(296, 248)
        Me.UcfabMatrix2Key78.Name = "UcfabMatrix2Key78"
        Me.UcfabMatrix2Key78.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key78.TabIndex = 322
        Me.UcfabMatrix2Key78.Tag = "4A"
        '
        'UcfabMatrix2Key79
        '
        Me.UcfabMatrix2Key79.Location = New System.Drawing.Point(184, 248)
        Me.UcfabMatrix2Key79.Name = "UcfabMatrix2Key79"
        Me.UcfabMatrix2Key79.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key79.TabIndex = 321
        Me.UcfabMatrix2Key79.Tag = "49"
        '
        'UcfabMatrix2Key80
        '
        Me.UcfabMatrix2Key80.Location = New System.Drawing.Point(72, 248)
        Me.UcfabMatrix2Key80.Name = "UcfabMatrix2Key80"
        Me.UcfabMatrix2Key80.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key80.TabIndex = 320
        Me.UcfabMatrix2Key80.Tag = "48"
        '
        'UcfabMatrix2Key65
        '
        Me.UcfabMatrix2Key65.Location = New System.Drawing.Point(856, 224)
        Me.UcfabMatrix2Key65.Name = "UcfabMatrix2Key65"
        Me.UcfabMatrix2Key65.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key65.TabIndex = 319
        Me.UcfabMatrix2Key65.Tag = "47"
        '
        'UcfabMatrix2Key66
        '
        Me.UcfabMatrix2Key66.Location = New System.Drawing.Point(744, 224)
        Me.UcfabMatrix2Key66.Name = "UcfabMatrix2Key66"
        Me.UcfabMatrix2Key66.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key66.TabIndex = 318
        Me.UcfabMatrix2Key66.Tag = "46"
        '
        'UcfabMatrix2Key67
        '
        Me.UcfabMatrix2Key67.Location = New System.Drawing.Point(632, 224)
        Me.UcfabMatrix2Key67.Name = "UcfabMatrix2Key67"
        Me.UcfabMatrix2Key67.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key67.TabIndex = 317
        Me.UcfabMatrix2Key67.Tag = "45"
        '
        'UcfabMatrix2Key68
        '
        Me.UcfabMatrix2Key68.Location = New System.Drawing.Point(520, 224)
        Me.UcfabMatrix2Key68.Name = "UcfabMatrix2Key68"
        Me.UcfabMatrix2Key68.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key68.TabIndex = 316
        Me.UcfabMatrix2Key68.Tag = "44"
        '
        'UcfabMatrix2Key69
        '
        Me.UcfabMatrix2Key69.Location = New System.Drawing.Point(408, 224)
        Me.UcfabMatrix2Key69.Name = "UcfabMatrix2Key69"
        Me.UcfabMatrix2Key69.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key69.TabIndex = 315
        Me.UcfabMatrix2Key69.Tag = "43"
        '
        'UcfabMatrix2Key70
        '
        Me.UcfabMatrix2Key70.Location = New System.Drawing.Point(296, 224)
        Me.UcfabMatrix2Key70.Name = "UcfabMatrix2Key70"
        Me.UcfabMatrix2Key70.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key70.TabIndex = 314
        Me.UcfabMatrix2Key70.Tag = "42"
        '
        'UcfabMatrix2Key71
        '
        Me.UcfabMatrix2Key71.Location = New System.Drawing.Point(184, 224)
        Me.UcfabMatrix2Key71.Name = "UcfabMatrix2Key71"
        Me.UcfabMatrix2Key71.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key71.TabIndex = 313
        Me.UcfabMatrix2Key71.Tag = "41"
        '
        'UcfabMatrix2Key72
        '
        Me.UcfabMatrix2Key72.Location = New System.Drawing.Point(72, 224)
        Me.UcfabMatrix2Key72.Name = "UcfabMatrix2Key72"
        Me.UcfabMatrix2Key72.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key72.TabIndex = 312
        Me.UcfabMatrix2Key72.Tag = "40"
        '
        'UcfabMatrix2Key57
        '
        Me.UcfabMatrix2Key57.Location = New System.Drawing.Point(856, 200)
        Me.UcfabMatrix2Key57.Name = "UcfabMatrix2Key57"
        Me.UcfabMatrix2Key57.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key57.TabIndex = 311
        Me.UcfabMatrix2Key57.Tag = "3F"
        '
        'UcfabMatrix2Key58
        '
        Me.UcfabMatrix2Key58.Location = New System.Drawing.Point(744, 200)
        Me.UcfabMatrix2Key58.Name = "UcfabMatrix2Key58"
        Me.UcfabMatrix2Key58.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key58.TabIndex = 310
        Me.UcfabMatrix2Key58.Tag = "3E"
        '
        'UcfabMatrix2Key59
        '
        Me.UcfabMatrix2Key59.Location = New System.Drawing.Point(632, 200)
        Me.UcfabMatrix2Key59.Name = "UcfabMatrix2Key59"
        Me.UcfabMatrix2Key59.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key59.TabIndex = 309
        Me.UcfabMatrix2Key59.Tag = "3D"
        '
        'UcfabMatrix2Key60
        '
        Me.UcfabMatrix2Key60.Location = New System.Drawing.Point(520, 200)
        Me.UcfabMatrix2Key60.Name = "UcfabMatrix2Key60"
        Me.UcfabMatrix2Key60.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key60.TabIndex = 308
        Me.UcfabMatrix2Key60.Tag = "3C"
        '
        'UcfabMatrix2Key61
        '
        Me.UcfabMatrix2Key61.Location = New System.Drawing.Point(408, 200)
        Me.UcfabMatrix2Key61.Name = "UcfabMatrix2Key61"
        Me.UcfabMatrix2Key61.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key61.TabIndex = 307
        Me.UcfabMatrix2Key61.Tag = "3B"
        '
        'UcfabMatrix2Key62
        '
        Me.UcfabMatrix2Key62.Location = New System.Drawing.Point(296, 200)
        Me.UcfabMatrix2Key62.Name = "UcfabMatrix2Key62"
        Me.UcfabMatrix2Key62.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key62.TabIndex = 306
        Me.UcfabMatrix2Key62.Tag = "3A"
        '
        'UcfabMatrix2Key63
        '
        Me.UcfabMatrix2Key63.Location = New System.Drawing.Point(184, 200)
        Me.UcfabMatrix2Key63.Name = "UcfabMatrix2Key63"
        Me.UcfabMatrix2Key63.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key63.TabIndex = 305
        Me.UcfabMatrix2Key63.Tag = "39"
        '
        'UcfabMatrix2Key64
        '
        Me.UcfabMatrix2Key64.Location = New System.Drawing.Point(72, 200)
        Me.UcfabMatrix2Key64.Name = "UcfabMatrix2Key64"
        Me.UcfabMatrix2Key64.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key64.TabIndex = 304
        Me.UcfabMatrix2Key64.Tag = "38"
        '
        'UcfabMatrix2Key49
        '
        Me.UcfabMatrix2Key49.Location = New System.Drawing.Point(856, 176)
        Me.UcfabMatrix2Key49.Name = "UcfabMatrix2Key49"
        Me.UcfabMatrix2Key49.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key49.TabIndex = 303
        Me.UcfabMatrix2Key49.Tag = "37"
        '
        'UcfabMatrix2Key50
        '
        Me.UcfabMatrix2Key50.Location = New System.Drawing.Point(744, 176)
        Me.UcfabMatrix2Key50.Name = "UcfabMatrix2Key50"
        Me.UcfabMatrix2Key50.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key50.TabIndex = 302
        Me.UcfabMatrix2Key50.Tag = "36"
        '
        'UcfabMatrix2Key51
        '
        Me.UcfabMatrix2Key51.Location = New System.Drawing.Point(632, 176)
        Me.UcfabMatrix2Key51.Name = "UcfabMatrix2Key51"
        Me.UcfabMatrix2Key51.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key51.TabIndex = 301
        Me.UcfabMatrix2Key51.Tag = "35"
        '
        'UcfabMatrix2Key52
        '
        Me.UcfabMatrix2Key52.Location = New System.Drawing.Point(520, 176)
        Me.UcfabMatrix2Key52.Name = "UcfabMatrix2Key52"
        Me.UcfabMatrix2Key52.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key52.TabIndex = 300
        Me.UcfabMatrix2Key52.Tag = "34"
        '
        'UcfabMatrix2Key53
        '
        Me.UcfabMatrix2Key53.Location = New System.Drawing.Point(408, 176)
        Me.UcfabMatrix2Key53.Name = "UcfabMatrix2Key53"
        Me.UcfabMatrix2Key53.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key53.TabIndex = 299
        Me.UcfabMatrix2Key53.Tag = "33"
        '
        'UcfabMatrix2Key54
        '
        Me.UcfabMatrix2Key54.Location = New System.Drawing.Point(296, 176)
        Me.UcfabMatrix2Key54.Name = "UcfabMatrix2Key54"
        Me.UcfabMatrix2Key54.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key54.TabIndex = 298
        Me.UcfabMatrix2Key54.Tag = "32"
        '
        'UcfabMatrix2Key55
        '
        Me.UcfabMatrix2Key55.Location = New System.Drawing.Point(184, 176)
        Me.UcfabMatrix2Key55.Name = "UcfabMatrix2Key55"
        Me.UcfabMatrix2Key55.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key55.TabIndex = 297
        Me.UcfabMatrix2Key55.Tag = "31"
        '
        'UcfabMatrix2Key56
        '
        Me.UcfabMatrix2Key56.Location = New System.Drawing.Point(72, 176)
        Me.UcfabMatrix2Key56.Name = "UcfabMatrix2Key56"
        Me.UcfabMatrix2Key56.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key56.TabIndex = 296
        Me.UcfabMatrix2Key56.Tag = "30"
        '
        'UcfabMatrix2Key41
        '
        Me.UcfabMatrix2Key41.Location = New System.Drawing.Point(856, 152)
        Me.UcfabMatrix2Key41.Name = "UcfabMatrix2Key41"
        Me.UcfabMatrix2Key41.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key41.TabIndex = 295
        Me.UcfabMatrix2Key41.Tag = "2F"
        '
        'UcfabMatrix2Key42
        '
        Me.UcfabMatrix2Key42.Location = New System.Drawing.Point(744, 152)
        Me.UcfabMatrix2Key42.Name = "UcfabMatrix2Key42"
        Me.UcfabMatrix2Key42.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key42.TabIndex = 294
        Me.UcfabMatrix2Key42.Tag = "2E"
        '
        'UcfabMatrix2Key43
        '
        Me.UcfabMatrix2Key43.Location = New System.Drawing.Point(632, 152)
        Me.UcfabMatrix2Key43.Name = "UcfabMatrix2Key43"
        Me.UcfabMatrix2Key43.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key43.TabIndex = 293
        Me.UcfabMatrix2Key43.Tag = "2D"
        '
        'UcfabMatrix2Key44
        '
        Me.UcfabMatrix2Key44.Location = New System.Drawing.Point(520, 152)
        Me.UcfabMatrix2Key44.Name = "UcfabMatrix2Key44"
        Me.UcfabMatrix2Key44.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key44.TabIndex = 292
        Me.UcfabMatrix2Key44.Tag = "2C"
        '
        'UcfabMatrix2Key45
        '
        Me.UcfabMatrix2Key45.Location = New System.Drawing.Point(408, 152)
        Me.UcfabMatrix2Key45.Name = "UcfabMatrix2Key45"
        Me.UcfabMatrix2Key45.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key45.TabIndex = 291
        Me.UcfabMatrix2Key45.Tag = "2B"
        '
        'UcfabMatrix2Key46
        '
        Me.UcfabMatrix2Key46.Location = New System.Drawing.Point(296, 152)
        Me.UcfabMatrix2Key46.Name = "UcfabMatrix2Key46"
        Me.UcfabMatrix2Key46.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key46.TabIndex = 290
        Me.UcfabMatrix2Key46.Tag = "2A"
        '
        'UcfabMatrix2Key47
        '
        Me.UcfabMatrix2Key47.Location = New System.Drawing.Point(184, 152)
        Me.UcfabMatrix2Key47.Name = "UcfabMatrix2Key47"
        Me.UcfabMatrix2Key47.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key47.TabIndex = 289
        Me.UcfabMatrix2Key47.Tag = "29"
        '
        'UcfabMatrix2Key48
        '
        Me.UcfabMatrix2Key48.Location = New System.Drawing.Point(72, 152)
        Me.UcfabMatrix2Key48.Name = "UcfabMatrix2Key48"
        Me.UcfabMatrix2Key48.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key48.TabIndex = 288
        Me.UcfabMatrix2Key48.Tag = "28"
        '
        'UcfabMatrix2Key33
        '
        Me.UcfabMatrix2Key33.Location = New System.Drawing.Point(856, 128)
        Me.UcfabMatrix2Key33.Name = "UcfabMatrix2Key33"
        Me.UcfabMatrix2Key33.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key33.TabIndex = 287
        Me.UcfabMatrix2Key33.Tag = "27"
        '
        'UcfabMatrix2Key34
        '
        Me.UcfabMatrix2Key34.Location = New System.Drawing.Point(744, 128)
        Me.UcfabMatrix2Key34.Name = "UcfabMatrix2Key34"
        Me.UcfabMatrix2Key34.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key34.TabIndex = 286
        Me.UcfabMatrix2Key34.Tag = "26"
        '
        'UcfabMatrix2Key35
        '
        Me.UcfabMatrix2Key35.Location = New System.Drawing.Point(632, 128)
        Me.UcfabMatrix2Key35.Name = "UcfabMatrix2Key35"
        Me.UcfabMatrix2Key35.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key35.TabIndex = 285
        Me.UcfabMatrix2Key35.Tag = "25"
        '
        'UcfabMatrix2Key36
        '
        Me.UcfabMatrix2Key36.Location = New System.Drawing.Point(520, 128)
        Me.UcfabMatrix2Key36.Name = "UcfabMatrix2Key36"
        Me.UcfabMatrix2Key36.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key36.TabIndex = 284
        Me.UcfabMatrix2Key36.Tag = "24"
        '
        'UcfabMatrix2Key37
        '
        Me.UcfabMatrix2Key37.Location = New System.Drawing.Point(408, 128)
        Me.UcfabMatrix2Key37.Name = "UcfabMatrix2Key37"
        Me.UcfabMatrix2Key37.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key37.TabIndex = 283
        Me.UcfabMatrix2Key37.Tag = "23"
        '
        'UcfabMatrix2Key38
        '
        Me.UcfabMatrix2Key38.Location = New System.Drawing.Point(296, 128)
        Me.UcfabMatrix2Key38.Name = "UcfabMatrix2Key38"
        Me.UcfabMatrix2Key38.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key38.TabIndex = 282
        Me.UcfabMatrix2Key38.Tag = "22"
        '
        'UcfabMatrix2Key39
        '
        Me.UcfabMatrix2Key39.Location = New System.Drawing.Point(184, 128)
        Me.UcfabMatrix2Key39.Name = "UcfabMatrix2Key39"
        Me.UcfabMatrix2Key39.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key39.TabIndex = 281
        Me.UcfabMatrix2Key39.Tag = "21"
        '
        'UcfabMatrix2Key40
        '
        Me.UcfabMatrix2Key40.Location = New System.Drawing.Point(72, 128)
        Me.UcfabMatrix2Key40.Name = "UcfabMatrix2Key40"
        Me.UcfabMatrix2Key40.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key40.TabIndex = 280
        Me.UcfabMatrix2Key40.Tag = "20"
        '
        'UcfabMatrix2Key25
        '
        Me.UcfabMatrix2Key25.Location = New System.Drawing.Point(856, 104)
        Me.UcfabMatrix2Key25.Name = "UcfabMatrix2Key25"
        Me.UcfabMatrix2Key25.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key25.TabIndex = 279
        Me.UcfabMatrix2Key25.Tag = "1F"
        '
        'UcfabMatrix2Key26
        '
        Me.UcfabMatrix2Key26.Location = New System.Drawing.Point(744, 104)
    End Sub

End Class
