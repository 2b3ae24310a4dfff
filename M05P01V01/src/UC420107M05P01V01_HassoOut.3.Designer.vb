Partial Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Panel30)
        Me.Panel26.Location = New System.Drawing.Point(14, 578)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(750, 1)
        Me.Panel26.TabIndex = 285
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Location = New System.Drawing.Point(-1, 3)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(750, 1)
        Me.Panel30.TabIndex = 286
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Location = New System.Drawing.Point(14, 642)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(750, 1)
        Me.Panel27.TabIndex = 284
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(14, 610)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(750, 1)
        Me.Panel28.TabIndex = 287
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Location = New System.Drawing.Point(14, 546)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(750, 1)
        Me.Panel29.TabIndex = 286
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Location = New System.Drawing.Point(14, 739)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(750, 1)
        Me.Panel31.TabIndex = 314
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Panel42)
        Me.Panel32.Location = New System.Drawing.Point(14, 674)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(750, 1)
        Me.Panel32.TabIndex = 313
        '
        'Panel42
        '
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Location = New System.Drawing.Point(-1, -1)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(750, 1)
        Me.Panel42.TabIndex = 314
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Location = New System.Drawing.Point(14, 707)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(750, 1)
        Me.Panel33.TabIndex = 316
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Location = New System.Drawing.Point(14, 674)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(750, 1)
        Me.Panel34.TabIndex = 315
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Location = New System.Drawing.Point(14, 854)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(750, 1)
        Me.Panel35.TabIndex = 322
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Location = New System.Drawing.Point(14, 739)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(750, 1)
        Me.Panel36.TabIndex = 321
        '
        'Panel37
        '
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.Panel40)
        Me.Panel37.Controls.Add(Me.Panel39)
        Me.Panel37.Location = New System.Drawing.Point(14, 707)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(750, 1)
        Me.Panel37.TabIndex = 324
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.Panel41)
        Me.Panel40.Location = New System.Drawing.Point(-1, 5)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(750, 1)
        Me.Panel40.TabIndex = 326
        '
        'Panel41
        '
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Location = New System.Drawing.Point(-1, 6)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(750, 1)
        Me.Panel41.TabIndex = 325
        '
        'Panel39
        '
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Location = New System.Drawing.Point(-1, 6)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(750, 1)
        Me.Panel39.TabIndex = 325
        '
        'Panel38
        '
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Location = New System.Drawing.Point(14, 803)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(750, 1)
        Me.Panel38.TabIndex = 323
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Location = New System.Drawing.Point(14, 905)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(750, 1)
        Me.Panel43.TabIndex = 342
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Location = New System.Drawing.Point(14, 770)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(750, 1)
        Me.Panel45.TabIndex = 344
        '
        'Panel46
        '
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Location = New System.Drawing.Point(14, 854)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(750, 1)
        Me.Panel46.TabIndex = 343
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Location = New System.Drawing.Point(14, 956)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(750, 1)
        Me.Panel44.TabIndex = 350
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Location = New System.Drawing.Point(14, 905)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(750, 1)
        Me.Panel49.TabIndex = 351
        '
        'Panel47
        '
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Location = New System.Drawing.Point(14, 956)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(750, 1)
        Me.Panel47.TabIndex = 357
        '
        'Panel48
        '
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Location = New System.Drawing.Point(14, 1007)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(750, 1)
        Me.Panel48.TabIndex = 358
        '
        'Panel50
        '
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Location = New System.Drawing.Point(14, 1007)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(750, 1)
        Me.Panel50.TabIndex = 363
        '
        'Panel54
        '
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Location = New System.Drawing.Point(14, 1058)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(750, 1)
        Me.Panel54.TabIndex = 375
        '
        'Panel56
        '
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Location = New System.Drawing.Point(14, 1058)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(750, 1)
        Me.Panel56.TabIndex = 384
        '
        'Panel57
        '
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Location = New System.Drawing.Point(14, 1090)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(750, 1)
        Me.Panel57.TabIndex = 385
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Location = New System.Drawing.Point(14, 1187)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(750, 1)
        Me.Panel58.TabIndex = 383
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Location = New System.Drawing.Point(14, 1252)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(750, 1)
        Me.Panel59.TabIndex = 381
        '
        'Panel60
        '
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Location = New System.Drawing.Point(14, 1154)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(750, 1)
        Me.Panel60.TabIndex = 382
        '
        'Panel64
        '
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Location = New System.Drawing.Point(14, 1122)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(750, 1)
        Me.Panel64.TabIndex = 386
        '
        'Panel65
        '
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Location = New System.Drawing.Point(14, 1219)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(750, 1)
        Me.Panel65.TabIndex = 387
        '
        'Panel66
        '
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Location = New System.Drawing.Point(14, 1383)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(750, 1)
        Me.Panel66.TabIndex = 435
        '
        'Panel67
        '
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Location = New System.Drawing.Point(14, 1285)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(750, 1)
        Me.Panel67.TabIndex = 436
        '
        'Panel68
        '
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Location = New System.Drawing.Point(14, 1350)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(750, 1)
        Me.Panel68.TabIndex = 433
        '
        'Panel69
        '
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Location = New System.Drawing.Point(14, 1252)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(750, 1)
        Me.Panel69.TabIndex = 434
        '
        'Panel70
        '
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Location = New System.Drawing.Point(14, 1317)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(750, 1)
        Me.Panel70.TabIndex = 439
        '
        'Panel73
        '
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Location = New System.Drawing.Point(14, 1415)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(750, 1)
        Me.Panel73.TabIndex = 438
        '
        'Panel74
        '
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Location = New System.Drawing.Point(14, 1467)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(750, 1)
        Me.Panel74.TabIndex = 475
        '
        'Panel75
        '
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Location = New System.Drawing.Point(14, 1415)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(750, 1)
        Me.Panel75.TabIndex = 476
        '
        'Panel76
        '
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Location = New System.Drawing.Point(14, 1519)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(750, 1)
        Me.Panel76.TabIndex = 481
        '
        'Panel77
        '
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Location = New System.Drawing.Point(14, 1467)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(750, 1)
        Me.Panel77.TabIndex = 482
        '
        'Panel78
        '
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Location = New System.Drawing.Point(14, 1571)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(750, 1)
        Me.Panel78.TabIndex = 487
        '
        'Panel79
        '
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Location = New System.Drawing.Point(14, 1519)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(750, 1)
        Me.Panel79.TabIndex = 488
        '
        'Panel80
        '
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Location = New System.Drawing.Point(14, 1571)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(750, 1)
        Me.Panel80.TabIndex = 493
        '
        'Panel81
        '
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Location = New System.Drawing.Point(14, 1622)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(750, 1)
        Me.Panel81.TabIndex = 494
        '
        'Panel82
        '
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Location = New System.Drawing.Point(14, 1622)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(750, 1)
        Me.Panel82.TabIndex = 499
        '
        'Panel86
        '
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Location = New System.Drawing.Point(14, 1674)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(750, 1)
        Me.Panel86.TabIndex = 511
        '
        'Panel88
        '
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Location = New System.Drawing.Point(14, 1674)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(750, 1)
        Me.Panel88.TabIndex = 520
        '
        'Panel89
        '
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Location = New System.Drawing.Point(14, 1706)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(750, 1)
        Me.Panel89.TabIndex = 521
        '
        'Panel91
        '
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel91.Location = New System.Drawing.Point(14, 1836)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(750, 1)
        Me.Panel91.TabIndex = 517
        '
        'Panel92
        '
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Location = New System.Drawing.Point(14, 1803)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(750, 1)
        Me.Panel92.TabIndex = 518
        '
        'Panel93
        '
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.Location = New System.Drawing.Point(14, 1770)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(750, 1)
        Me.Panel93.TabIndex = 519
        '
        'Panel96
        '
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel96.Location = New System.Drawing.Point(14, 1866)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(750, 1)
        Me.Panel96.TabIndex = 528
        '
        'Panel99
        '
        Me.Panel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel99.Location = New System.Drawing.Point(14, 1738)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(750, 1)
        Me.Panel99.TabIndex = 525
        '
        'Panel100
        '
        Me.Panel100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel100.Location = New System.Drawing.Point(14, 1997)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(750, 1)
        Me.Panel100.TabIndex = 579
        '
        'Panel102
        '
        Me.Panel102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel102.Location = New System.Drawing.Point(14, 1965)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(750, 1)
        Me.Panel102.TabIndex = 577
        '
        'Panel103
        '
        Me.Panel103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel103.Location = New System.Drawing.Point(14, 1900)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(750, 1)
        Me.Panel103.TabIndex = 582
        '
        'Panel106
        '
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel106.Location = New System.Drawing.Point(14, 2029)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(750, 1)
        Me.Panel106.TabIndex = 606
        '
        'Panel108
        '
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel108.Location = New System.Drawing.Point(14, 2080)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(750, 1)
        Me.Panel108.TabIndex = 612
        '
        'Panel110
        '
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel110.Location = New System.Drawing.Point(14, 2131)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(750, 1)
        Me.Panel110.TabIndex = 618
        '
        'Panel111
        '
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel111.Location = New System.Drawing.Point(14, 2182)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(750, 1)
        Me.Panel111.TabIndex = 623
        '
        'Panel113
        '
        Me.Panel113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel113.Location = New System.Drawing.Point(14, 2233)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(750, 1)
        Me.Panel113.TabIndex = 629
        '
        'Panel119
        '
        Me.Panel119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel119.Location = New System.Drawing.Point(14, 2284)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(750, 1)
        Me.Panel119.TabIndex = 648
        '
        'Panel120
        '
        Me.Panel120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel120.Location = New System.Drawing.Point(14, 2316)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(750, 1)
        Me.Panel120.TabIndex = 647
        '
        'Panel122
        '
        Me.Panel122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel122.Location = New System.Drawing.Point(14, 2346)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(750, 1)
        Me.Panel122.TabIndex = 649
        '
        'Panel124
        '
        Me.Panel124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel124.Location = New System.Drawing.Point(14, 2642)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(750, 1)
        Me.Panel124.TabIndex = 671
        '
        'Panel125
        '
        Me.Panel125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel125.Location = New System.Drawing.Point(14, 2578)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(750, 1)
        Me.Panel125.TabIndex = 672
        '
        'Panel126
        '
        Me.Panel126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel126.Location = New System.Drawing.Point(14, 2611)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(750, 1)
        Me.Panel126.TabIndex = 667
        '
        'Panel127
        '
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel127.Location = New System.Drawing.Point(14, 2514)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(750, 1)
        Me.Panel127.TabIndex = 668
        '
        'Panel128
        '
        Me.Panel128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel128.Location = New System.Drawing.Point(14, 2546)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(750, 1)
        Me.Panel128.TabIndex = 669
        '
        'Panel129
        '
        Me.Panel129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel129.Location = New System.Drawing.Point(14, 2480)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(750, 1)
        Me.Panel129.TabIndex = 676
        '
        'Panel130
        '
        Me.Panel130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel130.Location = New System.Drawing.Point(14, 2445)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(750, 1)
        Me.Panel130.TabIndex = 677
        '
        'Panel131
        '
        Me.Panel131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel131.Location = New System.Drawing.Point(15, 2674)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(750, 1)
        Me.Panel131.TabIndex = 678
        '
        'Panel133
        '
        Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel133.Location = New System.Drawing.Point(14, 2378)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(750, 1)
        Me.Panel133.TabIndex = 674
        '
        'Panel135
        '
        Me.Panel135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel135.Location = New System.Drawing.Point(14, 2807)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(750, 1)
        Me.Panel135.TabIndex = 726
        '
        'Panel141
        '
        Me.Panel141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel141.Location = New System.Drawing.Point(15, 2872)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(750, 1)
        Me.Panel141.TabIndex = 732
        '
        'Panel143
        '
        Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel143.Location = New System.Drawing.Point(15, 2840)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(750, 1)
        Me.Panel143.TabIndex = 734
        '
        'Panel145
        '
        Me.Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel145.Location = New System.Drawing.Point(15, 2775)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(750, 1)
        Me.Panel145.TabIndex = 730
        '
        'Panel146
        '
        Me.Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel146.Location = New System.Drawing.Point(14, 2742)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(750, 1)
        Me.Panel146.TabIndex = 731
        '
        'Panel148
        '
        Me.Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel148.Location = New System.Drawing.Point(15, 3089)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(750, 1)
        Me.Panel148.TabIndex = 783
        '
        'Panel149
        '
        Me.Panel149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel149.Location = New System.Drawing.Point(14, 2974)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(750, 1)
        Me.Panel149.TabIndex = 780
        '
        'Panel150
        '
        Me.Panel150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel150.Location = New System.Drawing.Point(15, 2942)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(750, 1)
        Me.Panel150.TabIndex = 781
        '
        'Panel152
        '
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel152.Location = New System.Drawing.Point(14, 2942)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(750, 1)
        Me.Panel152.TabIndex = 787
        '
        'Panel153
        '
        Me.Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel153.Location = New System.Drawing.Point(14, 3038)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(750, 1)
        Me.Panel153.TabIndex = 788
        '
        'Panel154
        '
        Me.Panel154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel154.Location = New System.Drawing.Point(13, 3006)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(750, 1)
        Me.Panel154.TabIndex = 785
        '
        'Panel155
        '
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel155.Location = New System.Drawing.Point(15, 3138)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(750, 1)
        Me.Panel155.TabIndex = 786
        '
        'Panel156
        '
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Location = New System.Drawing.Point(13, 3499)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(750, 1)
        Me.Panel156.TabIndex = 823
        '
        'Panel157
        '
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel157.Location = New System.Drawing.Point(14, 3343)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(750, 1)
        Me.Panel157.TabIndex = 824
        '
        'Panel158
        '
        Me.Panel158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel158.Location = New System.Drawing.Point(15, 3189)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(750, 1)
        Me.Panel158.TabIndex = 821
        '
        'Panel160
        '
        Me.Panel160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel160.Location = New System.Drawing.Point(13, 3394)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(750, 1)
        Me.Panel160.TabIndex = 825
        '
        'Panel161
        '
        Me.Panel161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel161.Location = New System.Drawing.Point(15, 3241)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(750, 1)
        Me.Panel161.TabIndex = 828
        '
        'Panel162
        '
        Me.Panel162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel162.Location = New System.Drawing.Point(14, 3448)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(750, 1)
        Me.Panel162.TabIndex = 827
        '
        'Panel163
        '
        Me.Panel163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel163.Location = New System.Drawing.Point(15, 3292)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(750, 1)
        Me.Panel163.TabIndex = 826
        '
        'Panel164
        '
        Me.Panel164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel164.Location = New System.Drawing.Point(13, 3719)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(750, 1)
        Me.Panel164.TabIndex = 898
        '
        'Panel165
        '
        Me.Panel165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel165.Location = New System.Drawing.Point(13, 3652)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(750, 1)
        Me.Panel165.TabIndex = 859
        '
        'Panel166
        '
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Location = New System.Drawing.Point(13, 3550)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(750, 1)
        Me.Panel166.TabIndex = 860
        '
        'Panel169
        '
        Me.Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel169.Location = New System.Drawing.Point(13, 3788)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(750, 1)
        Me.Panel169.TabIndex = 861
        '
        'Panel170
        '
        Me.Panel170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel170.Location = New System.Drawing.Point(13, 3685)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(750, 1)
        Me.Panel170.TabIndex = 864
        '
        'Panel171
        '
        Me.Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel171.Location = New System.Drawing.Point(13, 3753)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(750, 1)
        Me.Panel171.TabIndex = 865
        '
        'Panel173
        '
        Me.Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel173.Location = New System.Drawing.Point(13, 3601)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(750, 1)
        Me.Panel173.TabIndex = 863
        '
        'Panel176
        '
        Me.Panel176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel176.Location = New System.Drawing.Point(13, 3821)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(750, 1)
        Me.Panel176.TabIndex = 907
        '
        'Panel178
        '
        Me.Panel178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel178.Location = New System.Drawing.Point(13, 3853)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(750, 1)
        Me.Panel178.TabIndex = 903
        '
        'Panel179
        '
        Me.Panel179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel179.Location = New System.Drawing.Point(13, 3921)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(750, 1)
        Me.Panel179.TabIndex = 904
        '
        'Panel182
        '
        Me.Panel182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel182.Location = New System.Drawing.Point(13, 3888)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(750, 1)
        Me.Panel182.TabIndex = 910
        '
        'Panel185
        '
        Me.Panel185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel185.Location = New System.Drawing.Point(13, 3952)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(750, 1)
        Me.Panel185.TabIndex = 972
        '
        'Panel197
        '
        Me.Panel197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel197.Location = New System.Drawing.Point(13, 4132)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(750, 1)
        Me.Panel197.TabIndex = 1021
        '
        'Panel198
        '
        Me.Panel198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel198.Location = New System.Drawing.Point(13, 4100)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(750, 1)
        Me.Panel198.TabIndex = 1022
        '
        'Panel201
        '
        Me.Panel201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel201.Location = New System.Drawing.Point(13, 4068)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(750, 1)
        Me.Panel201.TabIndex = 1003
        '
        'Panel203
        '
        Me.Panel203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel203.Location = New System.Drawing.Point(13, 4004)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(750, 1)
        Me.Panel203.TabIndex = 1002
        '
        'Panel204
        '
        Me.Panel204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel204.Location = New System.Drawing.Point(13, 4037)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(750, 1)
        Me.Panel204.TabIndex = 1004
        '
        'Panel208
        '
        Me.Panel208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel208.Location = New System.Drawing.Point(14, 4324)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(750, 1)
        Me.Panel208.TabIndex = 1051
        '
        'Panel209
        '
        Me.Panel209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel209.Location = New System.Drawing.Point(15, 4420)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(750, 1)
        Me.Panel209.TabIndex = 1050
        '
        'Panel210
        '
        Me.Panel210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel210.Location = New System.Drawing.Point(15, 4388)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(750, 1)
        Me.Panel210.TabIndex = 1048
        '
        'Panel211
        '
        Me.Panel211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel211.Location = New System.Drawing.Point(15, 4452)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(750, 1)
        Me.Panel211.TabIndex = 1052
        '
        'Panel213
        '
        Me.Panel213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel213.Location = New System.Drawing.Point(14, 4260)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(750, 1)
        Me.Panel213.TabIndex = 1053
        '
        'Panel215
        '
        Me.Panel215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel215.Location = New System.Drawing.Point(14, 4196)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(750, 1)
        Me.Panel215.TabIndex = 1047
        '
        'Panel216
        '
        Me.Panel216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel216.Location = New System.Drawing.Point(14, 4292)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(750, 1)
        Me.Panel216.TabIndex = 1056
        '
        'Panel217
        '
        Me.Panel217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel217.Location = New System.Drawing.Point(14, 4356)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Size = New System.Drawing.Size(750, 1)
        Me.Panel217.TabIndex = 1055
        '
        'Panel218
        '
        Me.Panel218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel218.Location = New System.Drawing.Point(14, 4164)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(750, 1)
        Me.Panel218.TabIndex = 1054
        '
        'Panel219
        '
        Me.Panel219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel219.Location = New System.Drawing.Point(14, 4228)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(750, 1)
        Me.Panel219.TabIndex = 1042
        '
        'Panel223
        '
        Me.Panel223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel223.Location = New System.Drawing.Point(14, 4608)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(750, 1)
        Me.Panel223.TabIndex = 1103
        '
        'Panel224
        '
        Me.Panel224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel224.Location = New System.Drawing.Point(14, 4703)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(750, 1)
        Me.Panel224.TabIndex = 1102
        '
        'Panel226
        '
        Me.Panel226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel226.Location = New System.Drawing.Point(14, 4576)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Size = New System.Drawing.Size(750, 1)
        Me.Panel226.TabIndex = 1100
        '
        'Panel227
        '
        Me.Panel227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel227.Location = New System.Drawing.Point(14, 4672)
        Me.Panel227.Name = "Panel227"
        Me.Panel227.Size = New System.Drawing.Size(750, 1)
        Me.Panel227.TabIndex = 1098
        '
        'Panel228
        '
        Me.Panel228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel228.Location = New System.Drawing.Point(14, 4544)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(750, 1)
        Me.Panel228.TabIndex = 1099
        '
        'Panel229
        '
        Me.Panel229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel229.Location = New System.Drawing.Point(14, 4482)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(750, 1)
        Me.Panel229.TabIndex = 1106
        '
        'Panel230
        '
        Me.Panel230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel230.Location = New System.Drawing.Point(14, 4640)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Size = New System.Drawing.Size(750, 1)
        Me.Panel230.TabIndex = 1105
        '
        'Panel231
        '
        Me.Panel231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel231.Location = New System.Drawing.Point(14, 4512)
        Me.Panel231.Name = "Panel231"
        Me.Panel231.Size = New System.Drawing.Size(750, 1)
        Me.Panel231.TabIndex = 1104
        '
        'Panel232
        '
        Me.Panel232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel232.Location = New System.Drawing.Point(14, 4764)
        Me.Panel232.Name = "Panel232"
        Me.Panel232.Size = New System.Drawing.Size(750, 1)
        Me.Panel232.TabIndex = 1187
        '
        'Panel243
        '
        Me.Panel243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel243.Location = New System.Drawing.Point(14, 4796)
        Me.Panel243.Name = "Panel243"
        Me.Panel243.Size = New System.Drawing.Size(750, 1)
        Me.Panel243.TabIndex = 1157
        '
        'Panel244
        '
        Me.Panel244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel244.Location = New System.Drawing.Point(13, 4924)
        Me.Panel244.Name = "Panel244"
        Me.Panel244.Size = New System.Drawing.Size(750, 1)
        Me.Panel244.TabIndex = 1255
        '
        'Panel245
        '
        Me.Panel245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel245.Location = New System.Drawing.Point(14, 4828)
    End Sub

End Class
