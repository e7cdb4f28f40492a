Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.UcfabMatrix0Key35.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key35.TabIndex = 217
        Me.UcfabMatrix0Key35.Tag = "8D"
        '
        'UcfabMatrix0Key36
        '
        Me.UcfabMatrix0Key36.Location = New System.Drawing.Point(520, 440)
        Me.UcfabMatrix0Key36.Name = "UcfabMatrix0Key36"
        Me.UcfabMatrix0Key36.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key36.TabIndex = 216
        Me.UcfabMatrix0Key36.Tag = "8C"
        '
        'UcfabMatrix0Key37
        '
        Me.UcfabMatrix0Key37.Location = New System.Drawing.Point(408, 440)
        Me.UcfabMatrix0Key37.Name = "UcfabMatrix0Key37"
        Me.UcfabMatrix0Key37.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key37.TabIndex = 215
        Me.UcfabMatrix0Key37.Tag = "8B"
        '
        'UcfabMatrix0Key38
        '
        Me.UcfabMatrix0Key38.Location = New System.Drawing.Point(296, 440)
        Me.UcfabMatrix0Key38.Name = "UcfabMatrix0Key38"
        Me.UcfabMatrix0Key38.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key38.TabIndex = 214
        Me.UcfabMatrix0Key38.Tag = "8A"
        '
        'UcfabMatrix0Key39
        '
        Me.UcfabMatrix0Key39.Location = New System.Drawing.Point(184, 440)
        Me.UcfabMatrix0Key39.Name = "UcfabMatrix0Key39"
        Me.UcfabMatrix0Key39.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key39.TabIndex = 213
        Me.UcfabMatrix0Key39.Tag = "89"
        '
        'UcfabMatrix0Key40
        '
        Me.UcfabMatrix0Key40.Location = New System.Drawing.Point(72, 440)
        Me.UcfabMatrix0Key40.Name = "UcfabMatrix0Key40"
        Me.UcfabMatrix0Key40.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key40.TabIndex = 212
        Me.UcfabMatrix0Key40.Tag = "88"
        '
        'UcfabMatrix0Key137
        '
        Me.UcfabMatrix0Key137.Location = New System.Drawing.Point(856, 416)
        Me.UcfabMatrix0Key137.Name = "UcfabMatrix0Key137"
        Me.UcfabMatrix0Key137.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key137.TabIndex = 210
        Me.UcfabMatrix0Key137.Tag = "87"
        '
        'UcfabMatrix0Key138
        '
        Me.UcfabMatrix0Key138.Location = New System.Drawing.Point(744, 416)
        Me.UcfabMatrix0Key138.Name = "UcfabMatrix0Key138"
        Me.UcfabMatrix0Key138.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key138.TabIndex = 209
        Me.UcfabMatrix0Key138.Tag = "86"
        '
        'UcfabMatrix0Key139
        '
        Me.UcfabMatrix0Key139.Location = New System.Drawing.Point(632, 416)
        Me.UcfabMatrix0Key139.Name = "UcfabMatrix0Key139"
        Me.UcfabMatrix0Key139.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key139.TabIndex = 208
        Me.UcfabMatrix0Key139.Tag = "85"
        '
        'UcfabMatrix0Key140
        '
        Me.UcfabMatrix0Key140.Location = New System.Drawing.Point(520, 416)
        Me.UcfabMatrix0Key140.Name = "UcfabMatrix0Key140"
        Me.UcfabMatrix0Key140.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key140.TabIndex = 207
        Me.UcfabMatrix0Key140.Tag = "84"
        '
        'UcfabMatrix0Key141
        '
        Me.UcfabMatrix0Key141.Location = New System.Drawing.Point(408, 416)
        Me.UcfabMatrix0Key141.Name = "UcfabMatrix0Key141"
        Me.UcfabMatrix0Key141.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key141.TabIndex = 206
        Me.UcfabMatrix0Key141.Tag = "83"
        '
        'UcfabMatrix0Key142
        '
        Me.UcfabMatrix0Key142.Location = New System.Drawing.Point(296, 416)
        Me.UcfabMatrix0Key142.Name = "UcfabMatrix0Key142"
        Me.UcfabMatrix0Key142.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key142.TabIndex = 205
        Me.UcfabMatrix0Key142.Tag = "82"
        '
        'UcfabMatrix0Key143
        '
        Me.UcfabMatrix0Key143.Location = New System.Drawing.Point(184, 416)
        Me.UcfabMatrix0Key143.Name = "UcfabMatrix0Key143"
        Me.UcfabMatrix0Key143.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key143.TabIndex = 204
        Me.UcfabMatrix0Key143.Tag = "81"
        '
        'UcfabMatrix0Key144
        '
        Me.UcfabMatrix0Key144.Location = New System.Drawing.Point(72, 416)
        Me.UcfabMatrix0Key144.Name = "UcfabMatrix0Key144"
        Me.UcfabMatrix0Key144.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key144.TabIndex = 203
        Me.UcfabMatrix0Key144.Tag = "80"
        '
        'UcfabMatrix0Key129
        '
        Me.UcfabMatrix0Key129.Location = New System.Drawing.Point(856, 392)
        Me.UcfabMatrix0Key129.Name = "UcfabMatrix0Key129"
        Me.UcfabMatrix0Key129.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key129.TabIndex = 201
        Me.UcfabMatrix0Key129.Tag = "7F"
        '
        'UcfabMatrix0Key130
        '
        Me.UcfabMatrix0Key130.Location = New System.Drawing.Point(744, 392)
        Me.UcfabMatrix0Key130.Name = "UcfabMatrix0Key130"
        Me.UcfabMatrix0Key130.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key130.TabIndex = 200
        Me.UcfabMatrix0Key130.Tag = "7E"
        '
        'UcfabMatrix0Key131
        '
        Me.UcfabMatrix0Key131.Location = New System.Drawing.Point(632, 392)
        Me.UcfabMatrix0Key131.Name = "UcfabMatrix0Key131"
        Me.UcfabMatrix0Key131.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key131.TabIndex = 199
        Me.UcfabMatrix0Key131.Tag = "7D"
        '
        'UcfabMatrix0Key132
        '
        Me.UcfabMatrix0Key132.Location = New System.Drawing.Point(520, 392)
        Me.UcfabMatrix0Key132.Name = "UcfabMatrix0Key132"
        Me.UcfabMatrix0Key132.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key132.TabIndex = 198
        Me.UcfabMatrix0Key132.Tag = "7C"
        '
        'UcfabMatrix0Key133
        '
        Me.UcfabMatrix0Key133.Location = New System.Drawing.Point(408, 392)
        Me.UcfabMatrix0Key133.Name = "UcfabMatrix0Key133"
        Me.UcfabMatrix0Key133.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key133.TabIndex = 197
        Me.UcfabMatrix0Key133.Tag = "7B"
        '
        'UcfabMatrix0Key134
        '
        Me.UcfabMatrix0Key134.Location = New System.Drawing.Point(296, 392)
        Me.UcfabMatrix0Key134.Name = "UcfabMatrix0Key134"
        Me.UcfabMatrix0Key134.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key134.TabIndex = 196
        Me.UcfabMatrix0Key134.Tag = "7A"
        '
        'UcfabMatrix0Key135
        '
        Me.UcfabMatrix0Key135.Location = New System.Drawing.Point(184, 392)
        Me.UcfabMatrix0Key135.Name = "UcfabMatrix0Key135"
        Me.UcfabMatrix0Key135.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key135.TabIndex = 195
        Me.UcfabMatrix0Key135.Tag = "79"
        '
        'UcfabMatrix0Key136
        '
        Me.UcfabMatrix0Key136.Location = New System.Drawing.Point(72, 392)
        Me.UcfabMatrix0Key136.Name = "UcfabMatrix0Key136"
        Me.UcfabMatrix0Key136.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key136.TabIndex = 194
        Me.UcfabMatrix0Key136.Tag = "78"
        '
        'UcfabMatrix0Key121
        '
        Me.UcfabMatrix0Key121.Location = New System.Drawing.Point(856, 368)
        Me.UcfabMatrix0Key121.Name = "UcfabMatrix0Key121"
        Me.UcfabMatrix0Key121.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key121.TabIndex = 192
        Me.UcfabMatrix0Key121.Tag = "77"
        '
        'UcfabMatrix0Key122
        '
        Me.UcfabMatrix0Key122.Location = New System.Drawing.Point(744, 368)
        Me.UcfabMatrix0Key122.Name = "UcfabMatrix0Key122"
        Me.UcfabMatrix0Key122.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key122.TabIndex = 191
        Me.UcfabMatrix0Key122.Tag = "76"
        '
        'UcfabMatrix0Key123
        '
        Me.UcfabMatrix0Key123.Location = New System.Drawing.Point(632, 368)
        Me.UcfabMatrix0Key123.Name = "UcfabMatrix0Key123"
        Me.UcfabMatrix0Key123.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key123.TabIndex = 190
        Me.UcfabMatrix0Key123.Tag = "75"
        '
        'UcfabMatrix0Key124
        '
        Me.UcfabMatrix0Key124.Location = New System.Drawing.Point(520, 368)
        Me.UcfabMatrix0Key124.Name = "UcfabMatrix0Key124"
        Me.UcfabMatrix0Key124.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key124.TabIndex = 189
        Me.UcfabMatrix0Key124.Tag = "74"
        '
        'UcfabMatrix0Key125
        '
        Me.UcfabMatrix0Key125.Location = New System.Drawing.Point(408, 368)
        Me.UcfabMatrix0Key125.Name = "UcfabMatrix0Key125"
        Me.UcfabMatrix0Key125.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key125.TabIndex = 188
        Me.UcfabMatrix0Key125.Tag = "73"
        '
        'UcfabMatrix0Key126
        '
        Me.UcfabMatrix0Key126.Location = New System.Drawing.Point(296, 368)
        Me.UcfabMatrix0Key126.Name = "UcfabMatrix0Key126"
        Me.UcfabMatrix0Key126.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key126.TabIndex = 187
        Me.UcfabMatrix0Key126.Tag = "72"
        '
        'UcfabMatrix0Key127
        '
        Me.UcfabMatrix0Key127.Location = New System.Drawing.Point(184, 368)
        Me.UcfabMatrix0Key127.Name = "UcfabMatrix0Key127"
        Me.UcfabMatrix0Key127.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key127.TabIndex = 186
        Me.UcfabMatrix0Key127.Tag = "71"
        '
        'UcfabMatrix0Key128
        '
        Me.UcfabMatrix0Key128.Location = New System.Drawing.Point(72, 368)
        Me.UcfabMatrix0Key128.Name = "UcfabMatrix0Key128"
        Me.UcfabMatrix0Key128.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key128.TabIndex = 185
        Me.UcfabMatrix0Key128.Tag = "70"
        '
        'UcfabMatrix0Key113
        '
        Me.UcfabMatrix0Key113.Location = New System.Drawing.Point(856, 344)
        Me.UcfabMatrix0Key113.Name = "UcfabMatrix0Key113"
        Me.UcfabMatrix0Key113.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key113.TabIndex = 183
        Me.UcfabMatrix0Key113.Tag = "6F"
        '
        'UcfabMatrix0Key114
        '
        Me.UcfabMatrix0Key114.Location = New System.Drawing.Point(744, 344)
        Me.UcfabMatrix0Key114.Name = "UcfabMatrix0Key114"
        Me.UcfabMatrix0Key114.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key114.TabIndex = 182
        Me.UcfabMatrix0Key114.Tag = "6E"
        '
        'UcfabMatrix0Key115
        '
        Me.UcfabMatrix0Key115.Location = New System.Drawing.Point(632, 344)
        Me.UcfabMatrix0Key115.Name = "UcfabMatrix0Key115"
        Me.UcfabMatrix0Key115.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key115.TabIndex = 181
        Me.UcfabMatrix0Key115.Tag = "6D"
        '
        'UcfabMatrix0Key116
        '
        Me.UcfabMatrix0Key116.Location = New System.Drawing.Point(520, 344)
        Me.UcfabMatrix0Key116.Name = "UcfabMatrix0Key116"
        Me.UcfabMatrix0Key116.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key116.TabIndex = 180
        Me.UcfabMatrix0Key116.Tag = "6C"
        '
        'UcfabMatrix0Key117
        '
        Me.UcfabMatrix0Key117.Location = New System.Drawing.Point(408, 344)
        Me.UcfabMatrix0Key117.Name = "UcfabMatrix0Key117"
        Me.UcfabMatrix0Key117.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key117.TabIndex = 179
        Me.UcfabMatrix0Key117.Tag = "6B"
        '
        'UcfabMatrix0Key118
        '
        Me.UcfabMatrix0Key118.Location = New System.Drawing.Point(296, 344)
        Me.UcfabMatrix0Key118.Name = "UcfabMatrix0Key118"
        Me.UcfabMatrix0Key118.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key118.TabIndex = 178
        Me.UcfabMatrix0Key118.Tag = "6A"
        '
        'UcfabMatrix0Key119
        '
        Me.UcfabMatrix0Key119.Location = New System.Drawing.Point(184, 344)
        Me.UcfabMatrix0Key119.Name = "UcfabMatrix0Key119"
        Me.UcfabMatrix0Key119.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key119.TabIndex = 177
        Me.UcfabMatrix0Key119.Tag = "69"
        '
        'UcfabMatrix0Key120
        '
        Me.UcfabMatrix0Key120.Location = New System.Drawing.Point(72, 344)
        Me.UcfabMatrix0Key120.Name = "UcfabMatrix0Key120"
        Me.UcfabMatrix0Key120.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key120.TabIndex = 176
        Me.UcfabMatrix0Key120.Tag = "68"
        '
        'UcfabMatrix0Key105
        '
        Me.UcfabMatrix0Key105.Location = New System.Drawing.Point(856, 320)
        Me.UcfabMatrix0Key105.Name = "UcfabMatrix0Key105"
        Me.UcfabMatrix0Key105.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key105.TabIndex = 174
        Me.UcfabMatrix0Key105.Tag = "67"
        '
        'UcfabMatrix0Key106
        '
        Me.UcfabMatrix0Key106.Location = New System.Drawing.Point(744, 320)
        Me.UcfabMatrix0Key106.Name = "UcfabMatrix0Key106"
        Me.UcfabMatrix0Key106.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key106.TabIndex = 173
        Me.UcfabMatrix0Key106.Tag = "66"
        '
        'UcfabMatrix0Key107
        '
        Me.UcfabMatrix0Key107.Location = New System.Drawing.Point(632, 320)
        Me.UcfabMatrix0Key107.Name = "UcfabMatrix0Key107"
        Me.UcfabMatrix0Key107.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key107.TabIndex = 172
        Me.UcfabMatrix0Key107.Tag = "65"
        '
        'UcfabMatrix0Key108
        '
        Me.UcfabMatrix0Key108.Location = New System.Drawing.Point(520, 320)
        Me.UcfabMatrix0Key108.Name = "UcfabMatrix0Key108"
        Me.UcfabMatrix0Key108.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key108.TabIndex = 171
        Me.UcfabMatrix0Key108.Tag = "64"
        '
        'UcfabMatrix0Key109
        '
        Me.UcfabMatrix0Key109.Location = New System.Drawing.Point(408, 320)
        Me.UcfabMatrix0Key109.Name = "UcfabMatrix0Key109"
        Me.UcfabMatrix0Key109.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key109.TabIndex = 170
        Me.UcfabMatrix0Key109.Tag = "63"
        '
        'UcfabMatrix0Key110
        '
        Me.UcfabMatrix0Key110.Location = New System.Drawing.Point(296, 320)
        Me.UcfabMatrix0Key110.Name = "UcfabMatrix0Key110"
        Me.UcfabMatrix0Key110.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key110.TabIndex = 169
        Me.UcfabMatrix0Key110.Tag = "62"
        '
        'UcfabMatrix0Key111
        '
        Me.UcfabMatrix0Key111.Location = New System.Drawing.Point(184, 320)
        Me.UcfabMatrix0Key111.Name = "UcfabMatrix0Key111"
        Me.UcfabMatrix0Key111.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key111.TabIndex = 168
        Me.UcfabMatrix0Key111.Tag = "61"
        '
        'UcfabMatrix0Key112
        '
        Me.UcfabMatrix0Key112.Location = New System.Drawing.Point(72, 320)
        Me.UcfabMatrix0Key112.Name = "UcfabMatrix0Key112"
        Me.UcfabMatrix0Key112.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key112.TabIndex = 167
        Me.UcfabMatrix0Key112.Tag = "60"
        '
        'UcfabMatrix0Key97
        '
        Me.UcfabMatrix0Key97.Location = New System.Drawing.Point(856, 296)
        Me.UcfabMatrix0Key97.Name = "UcfabMatrix0Key97"
        Me.UcfabMatrix0Key97.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key97.TabIndex = 165
        Me.UcfabMatrix0Key97.Tag = "5F"
        '
        'UcfabMatrix0Key98
        '
        Me.UcfabMatrix0Key98.Location = New System.Drawing.Point(744, 296)
        Me.UcfabMatrix0Key98.Name = "UcfabMatrix0Key98"
        Me.UcfabMatrix0Key98.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key98.TabIndex = 164
        Me.UcfabMatrix0Key98.Tag = "5E"
        '
        'UcfabMatrix0Key99
        '
        Me.UcfabMatrix0Key99.Location = New System.Drawing.Point(632, 296)
        Me.UcfabMatrix0Key99.Name = "UcfabMatrix0Key99"
        Me.UcfabMatrix0Key99.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key99.TabIndex = 163
        Me.UcfabMatrix0Key99.Tag = "5D"
        '
        'UcfabMatrix0Key100
        '
        Me.UcfabMatrix0Key100.Location = New System.Drawing.Point(520, 296)
        Me.UcfabMatrix0Key100.Name = "UcfabMatrix0Key100"
        Me.UcfabMatrix0Key100.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key100.TabIndex = 162
        Me.UcfabMatrix0Key100.Tag = "5C"
        '
        'UcfabMatrix0Key101
        '
        Me.UcfabMatrix0Key101.Location = New System.Drawing.Point(408, 296)
        Me.UcfabMatrix0Key101.Name = "UcfabMatrix0Key101"
        Me.UcfabMatrix0Key101.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key101.TabIndex = 161
        Me.UcfabMatrix0Key101.Tag = "5B"
        '
        'UcfabMatrix0Key102
        '
        Me.UcfabMatrix0Key102.Location = New System.Drawing.Point(296, 296)
        Me.UcfabMatrix0Key102.Name = "UcfabMatrix0Key102"
        Me.UcfabMatrix0Key102.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key102.TabIndex = 160
        Me.UcfabMatrix0Key102.Tag = "5A"
        '
        'UcfabMatrix0Key103
        '
        Me.UcfabMatrix0Key103.Location = New System.Drawing.Point(184, 296)
        Me.UcfabMatrix0Key103.Name = "UcfabMatrix0Key103"
        Me.UcfabMatrix0Key103.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key103.TabIndex = 159
        Me.UcfabMatrix0Key103.Tag = "59"
        '
        'UcfabMatrix0Key104
        '
        Me.UcfabMatrix0Key104.Location = New System.Drawing.Point(72, 296)
        Me.UcfabMatrix0Key104.Name = "UcfabMatrix0Key104"
        Me.UcfabMatrix0Key104.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key104.TabIndex = 158
        Me.UcfabMatrix0Key104.Tag = "58"
        '
        'UcfabMatrix0Key89
        '
        Me.UcfabMatrix0Key89.Location = New System.Drawing.Point(856, 272)
        Me.UcfabMatrix0Key89.Name = "UcfabMatrix0Key89"
        Me.UcfabMatrix0Key89.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key89.TabIndex = 156
        Me.UcfabMatrix0Key89.Tag = "57"
        '
        'UcfabMatrix0Key90
        '
        Me.UcfabMatrix0Key90.Location = New System.Drawing.Point(744, 272)
        Me.UcfabMatrix0Key90.Name = "UcfabMatrix0Key90"
        Me.UcfabMatrix0Key90.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key90.TabIndex = 155
        Me.UcfabMatrix0Key90.Tag = "56"
        '
        'UcfabMatrix0Key91
        '
        Me.UcfabMatrix0Key91.Location = New System.Drawing.Point(632, 272)
        Me.UcfabMatrix0Key91.Name = "UcfabMatrix0Key91"
        Me.UcfabMatrix0Key91.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key91.TabIndex = 154
        Me.UcfabMatrix0Key91.Tag = "55"
        '
        'UcfabMatrix0Key92
        '
        Me.UcfabMatrix0Key92.Location = New System.Drawing.Point(520, 272)
        Me.UcfabMatrix0Key92.Name = "UcfabMatrix0Key92"
        Me.UcfabMatrix0Key92.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key92.TabIndex = 153
        Me.UcfabMatrix0Key92.Tag = "54"
        '
        'UcfabMatrix0Key93
        '
        Me.UcfabMatrix0Key93.Location = New System.Drawing.Point(408, 272)
        Me.UcfabMatrix0Key93.Name = "UcfabMatrix0Key93"
        Me.UcfabMatrix0Key93.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key93.TabIndex = 152
        Me.UcfabMatrix0Key93.Tag = "53"
        '
        'UcfabMatrix0Key94
        '
        Me.UcfabMatrix0Key94.Location = New System.Drawing.Point(296, 272)
        Me.UcfabMatrix0Key94.Name = "UcfabMatrix0Key94"
        Me.UcfabMatrix0Key94.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key94.TabIndex = 151
        Me.UcfabMatrix0Key94.Tag = "52"
        '
        'UcfabMatrix0Key95
        '
        Me.UcfabMatrix0Key95.Location = New System.Drawing.Point(184, 272)
        Me.UcfabMatrix0Key95.Name = "UcfabMatrix0Key95"
        Me.UcfabMatrix0Key95.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key95.TabIndex = 150
        Me.UcfabMatrix0Key95.Tag = "51"
        '
        'UcfabMatrix0Key96
        '
        Me.UcfabMatrix0Key96.Location = New System.Drawing.Point(72, 272)
        Me.UcfabMatrix0Key96.Name = "UcfabMatrix0Key96"
        Me.UcfabMatrix0Key96.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key96.TabIndex = 149
        Me.UcfabMatrix0Key96.Tag = "50"
        '
        'UcfabMatrix0Key81
        '
        Me.UcfabMatrix0Key81.Location = New System.Drawing.Point(856, 248)
        Me.UcfabMatrix0Key81.Name = "UcfabMatrix0Key81"
        Me.UcfabMatrix0Key81.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key81.TabIndex = 147
        Me.UcfabMatrix0Key81.Tag = "4F"
        '
        'UcfabMatrix0Key82
        '
        Me.UcfabMatrix0Key82.Location = New System.Drawing.Point(744, 248)
        Me.UcfabMatrix0Key82.Name = "UcfabMatrix0Key82"
        Me.UcfabMatrix0Key82.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key82.TabIndex = 146
        Me.UcfabMatrix0Key82.Tag = "4E"
        '
        'UcfabMatrix0Key83
        '
        Me.UcfabMatrix0Key83.Location = New System.Drawing.Point(632, 248)
        Me.UcfabMatrix0Key83.Name = "UcfabMatrix0Key83"
        Me.UcfabMatrix0Key83.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key83.TabIndex = 145
        Me.UcfabMatrix0Key83.Tag = "4D"
        '
        'UcfabMatrix0Key84
        '
        Me.UcfabMatrix0Key84.Location = New System.Drawing.Point(520, 248)
        Me.UcfabMatrix0Key84.Name = "UcfabMatrix0Key84"
        Me.UcfabMatrix0Key84.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key84.TabIndex = 144
        Me.UcfabMatrix0Key84.Tag = "4C"
        '
        'UcfabMatrix0Key85
        '
        Me.UcfabMatrix0Key85.Location = New System.Drawing.Point(408, 248)
        Me.UcfabMatrix0Key85.Name = "UcfabMatrix0Key85"
        Me.UcfabMatrix0Key85.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key85.TabIndex = 143
        Me.UcfabMatrix0Key85.Tag = "4B"
        '
        'UcfabMatrix0Key86
        '
        Me.UcfabMatrix0Key86.Location = New System.Drawing.Point(296, 248)
        Me.UcfabMatrix0Key86.Name = "UcfabMatrix0Key86"
        Me.UcfabMatrix0Key86.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key86.TabIndex = 142
        Me.UcfabMatrix0Key86.Tag = "4A"
        '
        'UcfabMatrix0Key87
        '
        Me.UcfabMatrix0Key87.Location = New System.Drawing.Point(184, 248)
        Me.UcfabMatrix0Key87.Name = "UcfabMatrix0Key87"
        Me.UcfabMatrix0Key87.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key87.TabIndex = 141
        Me.UcfabMatrix0Key87.Tag = "49"
        '
        'UcfabMatrix0Key88
        '
        Me.UcfabMatrix0Key88.Location = New System.Drawing.Point(72, 248)
        Me.UcfabMatrix0Key88.Name = "UcfabMatrix0Key88"
        Me.UcfabMatrix0Key88.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key88.TabIndex = 140
        Me.UcfabMatrix0Key88.Tag = "48"
        '
        'UcfabMatrix0Key73
        '
        Me.UcfabMatrix0Key73.Location = New System.Drawing.Point(856, 224)
        Me.UcfabMatrix0Key73.Name = "UcfabMatrix0Key73"
        Me.UcfabMatrix0Key73.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key73.TabIndex = 138
        Me.UcfabMatrix0Key73.Tag = "47"
        '
        'UcfabMatrix0Key74
        '
        Me.UcfabMatrix0Key74.Location = New System.Drawing.Point(744, 224)
        Me.UcfabMatrix0Key74.Name = "UcfabMatrix0Key74"
        Me.UcfabMatrix0Key74.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key74.TabIndex = 137
        Me.UcfabMatrix0Key74.Tag = "46"
        '
        'UcfabMatrix0Key75
        '
        Me.UcfabMatrix0Key75.Location = New System.Drawing.Point(632, 224)
        Me.UcfabMatrix0Key75.Name = "UcfabMatrix0Key75"
        Me.UcfabMatrix0Key75.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key75.TabIndex = 136
        Me.UcfabMatrix0Key75.Tag = "45"
        '
        'UcfabMatrix0Key76
        '
        Me.UcfabMatrix0Key76.Location = New System.Drawing.Point(520, 224)
        Me.UcfabMatrix0Key76.Name = "UcfabMatrix0Key76"
        Me.UcfabMatrix0Key76.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key76.TabIndex = 135
        Me.UcfabMatrix0Key76.Tag = "44"
        '
        'UcfabMatrix0Key77
        '
        Me.UcfabMatrix0Key77.Location = New System.Drawing.Point(408, 224)
        Me.UcfabMatrix0Key77.Name = "UcfabMatrix0Key77"
        Me.UcfabMatrix0Key77.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key77.TabIndex = 134
        Me.UcfabMatrix0Key77.Tag = "43"
        '
        'UcfabMatrix0Key78
        '
        Me.UcfabMatrix0Key78.Location = New System.Drawing.Point(296, 224)
        Me.UcfabMatrix0Key78.Name = "UcfabMatrix0Key78"
        Me.UcfabMatrix0Key78.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key78.TabIndex = 133
        Me.UcfabMatrix0Key78.Tag = "42"
        '
        'UcfabMatrix0Key79
        '
        Me.UcfabMatrix0Key79.Location = New System.Drawing.Point(184, 224)
        Me.UcfabMatrix0Key79.Name = "UcfabMatrix0Key79"
        Me.UcfabMatrix0Key79.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key79.TabIndex = 132
        Me.UcfabMatrix0Key79.Tag = "41"
        '
        'UcfabMatrix0Key80
        '
        Me.UcfabMatrix0Key80.Location = New System.Drawing.Point(72, 224)
        Me.UcfabMatrix0Key80.Name = "UcfabMatrix0Key80"
        Me.UcfabMatrix0Key80.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key80.TabIndex = 131
        Me.UcfabMatrix0Key80.Tag = "40"
        '
        'UcfabMatrix0Key65
        '
        Me.UcfabMatrix0Key65.Location = New System.Drawing.Point(856, 200)
        Me.UcfabMatrix0Key65.Name = "UcfabMatrix0Key65"
        Me.UcfabMatrix0Key65.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key65.TabIndex = 129
        Me.UcfabMatrix0Key65.Tag = "3F"
        '
        'UcfabMatrix0Key66
        '
        Me.UcfabMatrix0Key66.Location = New System.Drawing.Point(744, 200)
        Me.UcfabMatrix0Key66.Name = "UcfabMatrix0Key66"
        Me.UcfabMatrix0Key66.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key66.TabIndex = 128
        Me.UcfabMatrix0Key66.Tag = "3E"
        '
        'UcfabMatrix0Key67
        '
        Me.UcfabMatrix0Key67.Location = New System.Drawing.Point(632, 200)
        Me.UcfabMatrix0Key67.Name = "UcfabMatrix0Key67"
        Me.UcfabMatrix0Key67.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key67.TabIndex = 127
        Me.UcfabMatrix0Key67.Tag = "3D"
        '
        'UcfabMatrix0Key68
        '
        Me.UcfabMatrix0Key68.Location = New System.Drawing.Point(520, 200)
        Me.UcfabMatrix0Key68.Name = "UcfabMatrix0Key68"
        Me.UcfabMatrix0Key68.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key68.TabIndex = 126
        Me.UcfabMatrix0Key68.Tag = "3C"
        '
        'UcfabMatrix0Key69
        '
        Me.UcfabMatrix0Key69.Location = New System.Drawing.Point(408, 200)
        Me.UcfabMatrix0Key69.Name = "UcfabMatrix0Key69"
        Me.UcfabMatrix0Key69.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key69.TabIndex = 125
        Me.UcfabMatrix0Key69.Tag = "3B"
        '
        'UcfabMatrix0Key70
        '
        Me.UcfabMatrix0Key70.Location = New System.Drawing.Point(296, 200)
        Me.UcfabMatrix0Key70.Name = "UcfabMatrix0Key70"
        Me.UcfabMatrix0Key70.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key70.TabIndex = 124
        Me.UcfabMatrix0Key70.Tag = "3A"
        '
        'UcfabMatrix0Key71
        '
        Me.UcfabMatrix0Key71.Location = New System.Drawing.Point(184, 200)
        Me.UcfabMatrix0Key71.Name = "UcfabMatrix0Key71"
        Me.UcfabMatrix0Key71.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key71.TabIndex = 123
        Me.UcfabMatrix0Key71.Tag = "39"
        '
        'UcfabMatrix0Key72
        '
        Me.UcfabMatrix0Key72.Location = New System.Drawing.Point(72, 200)
        Me.UcfabMatrix0Key72.Name = "UcfabMatrix0Key72"
        Me.UcfabMatrix0Key72.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key72.TabIndex = 122
        Me.UcfabMatrix0Key72.Tag = "38"
        '
        'UcfabMatrix0Key57
        '
        Me.UcfabMatrix0Key57.Location = New System.Drawing.Point(856, 176)
        Me.UcfabMatrix0Key57.Name = "UcfabMatrix0Key57"
        Me.UcfabMatrix0Key57.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key57.TabIndex = 120
        Me.UcfabMatrix0Key57.Tag = "37"
        '
        'UcfabMatrix0Key58
        '
        Me.UcfabMatrix0Key58.Location = New System.Drawing.Point(744, 176)
        Me.UcfabMatrix0Key58.Name = "UcfabMatrix0Key58"
        Me.UcfabMatrix0Key58.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key58.TabIndex = 119
        Me.UcfabMatrix0Key58.Tag = "36"
        '
        'UcfabMatrix0Key59
        '
        Me.UcfabMatrix0Key59.Location = New System.Drawing.Point(632, 176)
        Me.UcfabMatrix0Key59.Name = "UcfabMatrix0Key59"
        Me.UcfabMatrix0Key59.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key59.TabIndex = 118
        Me.UcfabMatrix0Key59.Tag = "35"
        '
        'UcfabMatrix0Key60
        '
        Me.UcfabMatrix0Key60.Location = New System.Drawing.Point(520, 176)
        Me.UcfabMatrix0Key60.Name = "UcfabMatrix0Key60"
        Me.UcfabMatrix0Key60.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key60.TabIndex = 117
        Me.UcfabMatrix0Key60.Tag = "34"
        '
        'UcfabMatrix0Key61
        '
        Me.UcfabMatrix0Key61.Location = New System.Drawing.Point(408, 176)
        Me.UcfabMatrix0Key61.Name = "UcfabMatrix0Key61"
        Me.UcfabMatrix0Key61.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key61.TabIndex = 116
        Me.UcfabMatrix0Key61.Tag = "33"
        '
        'UcfabMatrix0Key62
        '
        Me.UcfabMatrix0Key62.Location = New System.Drawing.Point(296, 176)
        Me.UcfabMatrix0Key62.Name = "UcfabMatrix0Key62"
        Me.UcfabMatrix0Key62.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key62.TabIndex = 115
        Me.UcfabMatrix0Key62.Tag = "32"
        '
        'UcfabMatrix0Key63
        '
        Me.UcfabMatrix0Key63.Location = New System.Drawing.Point(184, 176)
        Me.UcfabMatrix0Key63.Name = "UcfabMatrix0Key63"
        Me.UcfabMatrix0Key63.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key63.TabIndex = 114
        Me.UcfabMatrix0Key63.Tag = "31"
        '
        'UcfabMatrix0Key64
        '
        Me.UcfabMatrix0Key64.Location = New System.Drawing.Point(72, 176)
        Me.UcfabMatrix0Key64.Name = "UcfabMatrix0Key64"
        Me.UcfabMatrix0Key64.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key64.TabIndex = 113
        Me.UcfabMatrix0Key64.Tag = "30"
        '
        'UcfabMatrix0Key49
        '
        Me.UcfabMatrix0Key49.Location = New System.Drawing.Point(856, 152)
        Me.UcfabMatrix0Key49.Name = "UcfabMatrix0Key49"
        Me.UcfabMatrix0Key49.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key49.TabIndex = 111
        Me.UcfabMatrix0Key49.Tag = "2F"
        '
        'UcfabMatrix0Key50
        '
        Me.UcfabMatrix0Key50.Location = New System.Drawing.Point(744, 152)
        Me.UcfabMatrix0Key50.Name = "UcfabMatrix0Key50"
        Me.UcfabMatrix0Key50.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key50.TabIndex = 110
        Me.UcfabMatrix0Key50.Tag = "2E"
        '
        'UcfabMatrix0Key51
        '
        Me.UcfabMatrix0Key51.Location = New System.Drawing.Point(632, 152)
        Me.UcfabMatrix0Key51.Name = "UcfabMatrix0Key51"
        Me.UcfabMatrix0Key51.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key51.TabIndex = 109
        Me.UcfabMatrix0Key51.Tag = "2D"
        '
        'UcfabMatrix0Key52
        '
        Me.UcfabMatrix0Key52.Location = New System.Drawing.Point(520, 152)
        Me.UcfabMatrix0Key52.Name = "UcfabMatrix0Key52"
        Me.UcfabMatrix0Key52.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key52.TabIndex = 108
        Me.UcfabMatrix0Key52.Tag = "2C"
        '
        'UcfabMatrix0Key53
        '
        Me.UcfabMatrix0Key53.Location = New System.Drawing.Point(408, 152)
        Me.UcfabMatrix0Key53.Name = "UcfabMatrix0Key53"
        Me.UcfabMatrix0Key53.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key53.TabIndex = 107
        Me.UcfabMatrix0Key53.Tag = "2B"
        '
        'UcfabMatrix0Key54
        '
        Me.UcfabMatrix0Key54.Location = New System.Drawing.Point(296, 152)
        Me.UcfabMatrix0Key54.Name = "UcfabMatrix0Key54"
        Me.UcfabMatrix0Key54.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key54.TabIndex = 106
        Me.UcfabMatrix0Key54.Tag = "2A"
        '
        'UcfabMatrix0Key55
        '
        Me.UcfabMatrix0Key55.Location = New System.Drawing.Point(184, 152)
        Me.UcfabMatrix0Key55.Name = "UcfabMatrix0Key55"
        Me.UcfabMatrix0Key55.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key55.TabIndex = 105
        Me.UcfabMatrix0Key55.Tag = "29"
        '
        'UcfabMatrix0Key56
        '
        Me.UcfabMatrix0Key56.Location = New System.Drawing.Point(72, 152)
        Me.UcfabMatrix0Key56.Name = "UcfabMatrix0Key56"
        Me.UcfabMatrix0Key56.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key56.TabIndex = 104
        Me.UcfabMatrix0Key56.Tag = "28"
        '
        'UcfabMatrix0Key41
        '
        Me.UcfabMatrix0Key41.Location = New System.Drawing.Point(856, 128)
        Me.UcfabMatrix0Key41.Name = "UcfabMatrix0Key41"
        Me.UcfabMatrix0Key41.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key41.TabIndex = 102
        Me.UcfabMatrix0Key41.Tag = "27"
        '
        'UcfabMatrix0Key42
        '
        Me.UcfabMatrix0Key42.Location = New System.Drawing.Point(744, 128)
        Me.UcfabMatrix0Key42.Name = "UcfabMatrix0Key42"
        Me.UcfabMatrix0Key42.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key42.TabIndex = 101
        Me.UcfabMatrix0Key42.Tag = "26"
        '
        'UcfabMatrix0Key43
        '
        Me.UcfabMatrix0Key43.Location = New System.Drawing.Point(632, 128)
        Me.UcfabMatrix0Key43.Name = "UcfabMatrix0Key43"
        Me.UcfabMatrix0Key43.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key43.TabIndex = 100
        Me.UcfabMatrix0Key43.Tag = "25"
        '
        'UcfabMatrix0Key44
        '
        Me.UcfabMatrix0Key44.Location = New System.Drawing.Point(520, 128)
        Me.UcfabMatrix0Key44.Name = "UcfabMatrix0Key44"
        Me.UcfabMatrix0Key44.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key44.TabIndex = 99
        Me.UcfabMatrix0Key44.Tag = "24"
        '
        'UcfabMatrix0Key45
        '
        Me.UcfabMatrix0Key45.Location = New System.Drawing.Point(408, 128)
        Me.UcfabMatrix0Key45.Name = "UcfabMatrix0Key45"
        Me.UcfabMatrix0Key45.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key45.TabIndex = 98
        Me.UcfabMatrix0Key45.Tag = "23"
        '
        'UcfabMatrix0Key46
        '
        Me.UcfabMatrix0Key46.Location = New System.Drawing.Point(296, 128)
        Me.UcfabMatrix0Key46.Name = "UcfabMatrix0Key46"
        Me.UcfabMatrix0Key46.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key46.TabIndex = 97
        Me.UcfabMatrix0Key46.Tag = "22"
        '
        'UcfabMatrix0Key47
        '
        Me.UcfabMatrix0Key47.Location = New System.Drawing.Point(184, 128)
        Me.UcfabMatrix0Key47.Name = "UcfabMatrix0Key47"
        Me.UcfabMatrix0Key47.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key47.TabIndex = 96
        Me.UcfabMatrix0Key47.Tag = "21"
        '
        'UcfabMatrix0Key48
        '
        Me.UcfabMatrix0Key48.Location = New System.Drawing.Point(72, 128)
        Me.UcfabMatrix0Key48.Name = "UcfabMatrix0Key48"
        Me.UcfabMatrix0Key48.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key48.TabIndex = 95
        Me.UcfabMatrix0Key48.Tag = "20"
        '
        'UcfabMatrix0Key25
        '
        Me.UcfabMatrix0Key25.Location = New System.Drawing.Point(856, 104)
        Me.UcfabMatrix0Key25.Name = "UcfabMatrix0Key25"
        Me.UcfabMatrix0Key25.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key25.TabIndex = 84
        Me.UcfabMatrix0Key25.Tag = "1F"
        '
        'UcfabMatrix0Key26
        '
        Me.UcfabMatrix0Key26.Location = New System.Drawing.Point(744, 104)
        Me.UcfabMatrix0Key26.Name = "UcfabMatrix0Key26"
        Me.UcfabMatrix0Key26.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key26.TabIndex = 83
        Me.UcfabMatrix0Key26.Tag = "1E"
        '
        'UcfabMatrix0Key27
        '
        Me.UcfabMatrix0Key27.Location = New System.Drawing.Point(632, 104)
        Me.UcfabMatrix0Key27.Name = "UcfabMatrix0Key27"
        Me.UcfabMatrix0Key27.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key27.TabIndex = 82
        Me.UcfabMatrix0Key27.Tag = "1D"
        '
        'UcfabMatrix0Key28
        '
        Me.UcfabMatrix0Key28.Location = New System.Drawing.Point(520, 104)
        Me.UcfabMatrix0Key28.Name = "UcfabMatrix0Key28"
        Me.UcfabMatrix0Key28.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key28.TabIndex = 81
        Me.UcfabMatrix0Key28.Tag = "1C"
        '
        'UcfabMatrix0Key29
        '
        Me.UcfabMatrix0Key29.Location = New System.Drawing.Point(408, 104)
        Me.UcfabMatrix0Key29.Name = "UcfabMatrix0Key29"
        Me.UcfabMatrix0Key29.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key29.TabIndex = 80
        Me.UcfabMatrix0Key29.Tag = "1B"
        '
        'UcfabMatrix0Key30
        '
        Me.UcfabMatrix0Key30.Location = New System.Drawing.Point(296, 104)
        Me.UcfabMatrix0Key30.Name = "UcfabMatrix0Key30"
        Me.UcfabMatrix0Key30.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key30.TabIndex = 79
        Me.UcfabMatrix0Key30.Tag = "1A"
        '
        'UcfabMatrix0Key31
        '
        Me.UcfabMatrix0Key31.Location = New System.Drawing.Point(184, 104)
        Me.UcfabMatrix0Key31.Name = "UcfabMatrix0Key31"
        Me.UcfabMatrix0Key31.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key31.TabIndex = 78
        Me.UcfabMatrix0Key31.Tag = "19"
        '
        'UcfabMatrix0Key32
        '
        Me.UcfabMatrix0Key32.Location = New System.Drawing.Point(72, 104)
        Me.UcfabMatrix0Key32.Name = "UcfabMatrix0Key32"
        Me.UcfabMatrix0Key32.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key32.TabIndex = 77
        Me.UcfabMatrix0Key32.Tag = "18"
        '
        'UcfabMatrix0Key17
        '
        Me.UcfabMatrix0Key17.Location = New System.Drawing.Point(856, 80)
        Me.UcfabMatrix0Key17.Name = "UcfabMatrix0Key17"
        Me.UcfabMatrix0Key17.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key17.TabIndex = 75
        Me.UcfabMatrix0Key17.Tag = "17"
        '
        'UcfabMatrix0Key18
        '
        Me.UcfabMatrix0Key18.Location = New System.Drawing.Point(744, 80)
        Me.UcfabMatrix0Key18.Name = "UcfabMatrix0Key18"
        Me.UcfabMatrix0Key18.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key18.TabIndex = 74
        Me.UcfabMatrix0Key18.Tag = "16"
        '
        'UcfabMatrix0Key19
        '
        Me.UcfabMatrix0Key19.Location = New System.Drawing.Point(632, 80)
        Me.UcfabMatrix0Key19.Name = "UcfabMatrix0Key19"
        Me.UcfabMatrix0Key19.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key19.TabIndex = 73
        Me.UcfabMatrix0Key19.Tag = "15"
        '
        'UcfabMatrix0Key20
        '
        Me.UcfabMatrix0Key20.Location = New System.Drawing.Point(520, 80)
        Me.UcfabMatrix0Key20.Name = "UcfabMatrix0Key20"
        Me.UcfabMatrix0Key20.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key20.TabIndex = 72
        Me.UcfabMatrix0Key20.Tag = "14"
        '
        'UcfabMatrix0Key21
        '
        Me.UcfabMatrix0Key21.Location = New System.Drawing.Point(408, 80)
        Me.UcfabMatrix0Key21.Name = "UcfabMatrix0Key21"
        Me.UcfabMatrix0Key21.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key21.TabIndex = 71
        Me.UcfabMatrix0Key21.Tag = "13"
        '
        'UcfabMatrix0Key22
        '
        Me.UcfabMatrix0Key22.Location = New System.Drawing.Point(296, 80)
        Me.UcfabMatrix0Key22.Name = "UcfabMatrix0Key22"
        Me.UcfabMatrix0Key22.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key22.TabIndex = 70
        Me.UcfabMatrix0Key22.Tag = "12"
        '
        'UcfabMatrix0Key23
        '
        Me.UcfabMatrix0Key23.Location = New System.Drawing.Point(184, 80)
        Me.UcfabMatrix0Key23.Name = "UcfabMatrix0Key23"
        Me.UcfabMatrix0Key23.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key23.TabIndex = 69
        Me.UcfabMatrix0Key23.Tag = "11"
        '
        'UcfabMatrix0Key24
        '
        Me.UcfabMatrix0Key24.Location = New System.Drawing.Point(72, 80)
        Me.UcfabMatrix0Key24.Name = "UcfabMatrix0Key24"
        Me.UcfabMatrix0Key24.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key24.TabIndex = 68
        Me.UcfabMatrix0Key24.Tag = "10"
        '
        'UcfabMatrix0Key9
        '
        Me.UcfabMatrix0Key9.Location = New System.Drawing.Point(856, 56)
        Me.UcfabMatrix0Key9.Name = "UcfabMatrix0Key9"
        Me.UcfabMatrix0Key9.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key9.TabIndex = 66
        Me.UcfabMatrix0Key9.Tag = "F"
        '
        'UcfabMatrix0Key10
        '
        Me.UcfabMatrix0Key10.Location = New System.Drawing.Point(744, 56)
        Me.UcfabMatrix0Key10.Name = "UcfabMatrix0Key10"
        Me.UcfabMatrix0Key10.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key10.TabIndex = 65
        Me.UcfabMatrix0Key10.Tag = "E"
        '
        'UcfabMatrix0Key11
        '
        Me.UcfabMatrix0Key11.Location = New System.Drawing.Point(632, 56)
        Me.UcfabMatrix0Key11.Name = "UcfabMatrix0Key11"
        Me.UcfabMatrix0Key11.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key11.TabIndex = 64
        Me.UcfabMatrix0Key11.Tag = "D"
        '
        'UcfabMatrix0Key12
        '
        Me.UcfabMatrix0Key12.Location = New System.Drawing.Point(520, 56)
        Me.UcfabMatrix0Key12.Name = "UcfabMatrix0Key12"
        Me.UcfabMatrix0Key12.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key12.TabIndex = 63
        Me.UcfabMatrix0Key12.Tag = "C"
        '
        'UcfabMatrix0Key13
        '
        Me.UcfabMatrix0Key13.Location = New System.Drawing.Point(408, 56)
        Me.UcfabMatrix0Key13.Name = "UcfabMatrix0Key13"
        Me.UcfabMatrix0Key13.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key13.TabIndex = 62
        Me.UcfabMatrix0Key13.Tag = "B"
        '
        'UcfabMatrix0Key14
        '
        Me.UcfabMatrix0Key14.Location = New System.Drawing.Point(296, 56)
        Me.UcfabMatrix0Key14.Name = "UcfabMatrix0Key14"
        Me.UcfabMatrix0Key14.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key14.TabIndex = 61
        Me.UcfabMatrix0Key14.Tag = "A"
        '
        'UcfabMatrix0Key15
        '
        Me.UcfabMatrix0Key15.Location = New System.Drawing.Point(184, 56)
        Me.UcfabMatrix0Key15.Name = "UcfabMatrix0Key15"
        Me.UcfabMatrix0Key15.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key15.TabIndex = 60
        Me.UcfabMatrix0Key15.Tag = "9"
        '
        'UcfabMatrix0Key16
        '
        Me.UcfabMatrix0Key16.Location = New System.Drawing.Point(72, 56)
        Me.UcfabMatrix0Key16.Name = "UcfabMatrix0Key16"
        Me.UcfabMatrix0Key16.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key16.TabIndex = 59
        Me.UcfabMatrix0Key16.Tag = "8"
        '
        'UcfabMatrix0Key8
        '
        Me.UcfabMatrix0Key8.Location = New System.Drawing.Point(856, 32)
        Me.UcfabMatrix0Key8.Name = "UcfabMatrix0Key8"
        Me.UcfabMatrix0Key8.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key8.TabIndex = 57
        Me.UcfabMatrix0Key8.Tag = "7"
        '
        'UcfabMatrix0Key7
        '
        Me.UcfabMatrix0Key7.Location = New System.Drawing.Point(744, 32)
        Me.UcfabMatrix0Key7.Name = "UcfabMatrix0Key7"
        Me.UcfabMatrix0Key7.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key7.TabIndex = 56
        Me.UcfabMatrix0Key7.Tag = "6"
        '
        'UcfabMatrix0Key6
        '
        Me.UcfabMatrix0Key6.Location = New System.Drawing.Point(632, 32)
        Me.UcfabMatrix0Key6.Name = "UcfabMatrix0Key6"
        Me.UcfabMatrix0Key6.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key6.TabIndex = 55
        Me.UcfabMatrix0Key6.Tag = "5"
        '
        'UcfabMatrix0Key5
        '
        Me.UcfabMatrix0Key5.Location = New System.Drawing.Point(520, 32)
        Me.UcfabMatrix0Key5.Name = "UcfabMatrix0Key5"
        Me.UcfabMatrix0Key5.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key5.TabIndex = 54
        Me.UcfabMatrix0Key5.Tag = "4"
        '
        'UcfabMatrix0Key4
        '
        Me.UcfabMatrix0Key4.Location = New System.Drawing.Point(408, 32)
        Me.UcfabMatrix0Key4.Name = "UcfabMatrix0Key4"
        Me.UcfabMatrix0Key4.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key4.TabIndex = 53
        Me.UcfabMatrix0Key4.Tag = "3"
        '
        'UcfabMatrix0Key3
        '
        Me.UcfabMatrix0Key3.Location = New System.Drawing.Point(296, 32)
        Me.UcfabMatrix0Key3.Name = "UcfabMatrix0Key3"
        Me.UcfabMatrix0Key3.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key3.TabIndex = 52
        Me.UcfabMatrix0Key3.Tag = "2"
        '
        'UcfabMatrix0Key2
        '
        Me.UcfabMatrix0Key2.Location = New System.Drawing.Point(184, 32)
        Me.UcfabMatrix0Key2.Name = "UcfabMatrix0Key2"
        Me.UcfabMatrix0Key2.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key2.TabIndex = 51
        Me.UcfabMatrix0Key2.Tag = "1"
        '
        'UcfabMatrix0Key1
        '
        Me.UcfabMatrix0Key1.Location = New System.Drawing.Point(72, 32)
        Me.UcfabMatrix0Key1.Name = "UcfabMatrix0Key1"
        Me.UcfabMatrix0Key1.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key1.TabIndex = 50
        Me.UcfabMatrix0Key1.Tag = "0"
        '
        'tpgMatrix1
        '
        Me.tpgMatrix1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgMatrix1.Controls.Add(Me.btnClearMatrix1)
        Me.tpgMatrix1.Controls.Add(Me.Label247)
        Me.tpgMatrix1.Controls.Add(Me.Label249)
        Me.tpgMatrix1.Controls.Add(Me.Label126)
        Me.tpgMatrix1.Controls.Add(Me.Label127)
        Me.tpgMatrix1.Controls.Add(Me.Label128)
        Me.tpgMatrix1.Controls.Add(Me.Label129)
        Me.tpgMatrix1.Controls.Add(Me.Label130)
        Me.tpgMatrix1.Controls.Add(Me.Label131)
        Me.tpgMatrix1.Controls.Add(Me.Label132)
        Me.tpgMatrix1.Controls.Add(Me.Label133)
        Me.tpgMatrix1.Controls.Add(Me.Label134)
        Me.tpgMatrix1.Controls.Add(Me.Label135)
        Me.tpgMatrix1.Controls.Add(Me.Label136)
        Me.tpgMatrix1.Controls.Add(Me.Label137)
        Me.tpgMatrix1.Controls.Add(Me.Label138)
        Me.tpgMatrix1.Controls.Add(Me.Label139)

    End Sub

End Class
