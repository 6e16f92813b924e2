Option Strict Off
Option Explicit On

''' <summary>
''' Fixed numeric keys for the texts shown by the forms. A text is picked by the value, not by the
''' constant's name. Changing an existing value changes which text appears everywhere that constant
''' is used, and two constants with the same value would show the same text. Each form roughly owns
''' a block of hundreds, but the blocks have gaps and strays, so check any new value against the
''' whole list.
''' </summary>
Module RESDEFINE

    ''' <summary>
    ''' 10000 and 10001 sit above every caption ID (the highest is 2507) and below the message IDs
    ''' starting at 30001. Neither range may grow into them.
    ''' </summary>
    Public Const ID_FONT_NAME As Short = 10000
    Public Const ID_FONT_SIZE As Short = 10001

    '----共通項目
    Public Const ID_OkBtnCaption As Short = 1
    ''' <summary>
    ''' The shared captions 1 to 5 are the only keys whose names carry no form or area; 6 to 9 are
    ''' unused before the main-form block starts at 10.
    ''' </summary>
    Public Const ID_CancelBtnCaption As Short = 2
    Public Const ID_AriCaption As Short = 3
    Public Const ID_NasiCaption As Short = 4
    Public Const ID_NonDataLblCaption As Short = 5

    '----メイン項目
    Public Const ID_MDIForm1Caption As Short = 10
    ''' <summary>
    ''' Main-form keys run 10 to 30 without gaps. Label66 is 11 even though its suffix is 66, so the
    ''' number in a control's name says nothing about its key.
    ''' </summary>
    Public Const ID_MDIForm1Label66Caption As Short = 11
    ''' <summary>
    ''' The four tooltip keys 12 to 15 belong to Button2, 3, 4 and 6. The button names skip 5 while
    ''' the keys stay consecutive.
    ''' </summary>
    Public Const ID_MDIForm1Button2ToolTipText As Short = 12
    Public Const ID_MDIForm1Button3ToolTipText As Short = 13
    Public Const ID_MDIForm1Button4ToolTipText As Short = 14
    Public Const ID_MDIForm1Button6ToolTipText As Short = 15
    Public Const ID_MDIForm1ModeLblCaption As Short = 16
    ''' <summary>
    ''' Each name with an M_ prefix is followed by B_ or H_ names. M_File at 17 is followed by B_Add
    ''' to B_End at 18 to 22, M_Display at 23 by B_Redisplay at 24, and M_Help at 25 by H_Topic and
    ''' B_Version at 26 and 27.
    ''' </summary>
    Public Const ID_MDIForm1M_FileCaption As Short = 17
    Public Const ID_MDIForm1B_AddCaption As Short = 18
    Public Const ID_MDIForm1B_ChgCaption As Short = 19
    Public Const ID_MDIForm1B_CopyCaption As Short = 20
    Public Const ID_MDIForm1B_DelCaption As Short = 21
    Public Const ID_MDIForm1B_EndCaption As Short = 22
    Public Const ID_MDIForm1M_DisplayCaption As Short = 23
    Public Const ID_MDIForm1B_RedisplayCaption As Short = 24
    Public Const ID_MDIForm1M_HelpCaption As Short = 25
    Public Const ID_MDIForm1H_TopicCaption As Short = 26
    Public Const ID_MDIForm1B_VersionCaption As Short = 27

    '-------------------内型新規
    Public Const ID_MDIForm1B_AddFenvilinCaption As Short = 28
    ''' <summary>
    ''' These continue the main-form series up to 30. 31 to 100 are not used, and the setting items
    ''' start at 101.
    ''' </summary>
    Public Const ID_MDIForm1B_AddPDLCaption As Short = 29
    Public Const ID_MDIForm1B_AddMDCaption As Short = 30

    '------------------------------

    '--設定項目一覧表
    Public Const ID_ITEM_NONE As Short = 101
    ''' <summary>
    ''' The ID_ITEM_ keys fill 101 to 120 and then 150 to 152. ID_ITEM_NONE takes the first slot,
    ''' 101.
    ''' </summary>
    Public Const ID_ITEM_MACMT_INF As Short = 102
    Public Const ID_ITEM_LASHD_INF As Short = 103
    Public Const ID_ITEM_NC_INF As Short = 104
    Public Const ID_ITEM_CLUMP_INF As Short = 105
    Public Const ID_ITEM_WSHOT_INF As Short = 106

    Public Const ID_ITEM_TAPIN_INF As Short = 107
    Public Const ID_ITEM_TAKEOUT_INF As Short = 108
    Public Const ID_ITEM_HOLDR_INF As Short = 109
    Public Const ID_ITEM_TRNPT_INF As Short = 110

    Public Const ID_ITEM_ZENGO_INF As Short = 111
    Public Const ID_ITEM_HASSINKI_INF As Short = 112
    Public Const ID_ITEM_SETUDAN_INF As Short = 113

    ''' <summary>
    ''' The two mode-string keys sit at 114 and 115 in the middle of the ID_ITEM_ run, so the item
    ''' names resume at 116 instead of continuing straight on from 113.
    ''' </summary>
    Public Const ID_MODE_STR_DSP As Short = 114
    Public Const ID_MODE_STR_CHG As Short = 115

    Public Const ID_ITEM_AROUND_INF As Short = 116
    Public Const ID_ITEM_LIBRA_INF As Short = 117
    Public Const ID_ITEM_REPOCYL_INF As Short = 118
    Public Const ID_ITEM_IJP_INF As Short = 119
    Public Const ID_ITEM_MJC_INF As Short = 120

    '-----------------------
    Public Const ID_ITEM_SINGLE_HEAD_INF As Short = 150
    ''' <summary>
    ''' The item list jumps from 120 to 150 here, leaving 121 to 149 unused.
    ''' </summary>
    Public Const ID_ITEM_L_SHA_INF As Short = 151

    ''' <summary>
    ''' 152 is the highest key in the item list, and 153 to 200 are unused before AddForm begins at
    ''' 201.
    ''' </summary>
    Public Const ID_ITEM_LASHDOVS_INF As Short = 152

    '-----AddForm -----
    Public Const ID_AddFormCaption As Short = 201
    ''' <summary>
    ''' AddForm keys run 201 to 217 without gaps, and 218 to 300 are free before the MacmtForm
    ''' block.
    ''' </summary>
    Public Const ID_AddFormBendBtnLblCaption As Short = 202
    Public Const ID_AddFormLaserBtnLblCaption As Short = 203
    Public Const ID_AddFormBenderBtnLblCaption As Short = 204
    Public Const ID_AddFormShaBtnLblCaption As Short = 205
    Public Const ID_AddFormApelioBtnLblCaption As Short = 206
    Public Const ID_AddFormViprosBtnLblCaption As Short = 207
    Public Const ID_AddFormNCTBtnLblCaption As Short = 208
    Public Const ID_AddFormMachineLblCaption As Short = 209
    Public Const ID_AddFormDeviceLblCaption As Short = 210
    Public Const ID_AddFormHassinkiLblCaption As Short = 211
    Public Const ID_AddFormMachineNameLblCaption As Short = 212
    ''' <summary>
    ''' The three PDL button labels take 213 to 215, after the machine-name label at 212, rather
    ''' than sitting next to the other button labels at 202 to 208.
    ''' </summary>
    Public Const ID_AddFormPDLPunchBtnLblCaption As Short = 213
    Public Const ID_AddFormPDLCombinationBtnLblCaption As Short = 214
    Public Const ID_AddFormPDLLaserBtnLblCaption As Short = 215
    ''' <summary>
    ''' This is a second AddForm caption key, 216, separate from ID_AddFormCaption at 201. Each
    ''' selects its own text.
    ''' </summary>
    Public Const ID_AddFormCaption_MD As Short = 216
    Public Const ID_AddFormMakerLblCaption As Short = 217

    '-----Macmt_inf
    Public Const ID_MacmtFormPunchingFrmCaption As Short = 301
    ''' <summary>
    ''' 302 and 303 are not used, nor are 315 to 317. The MacmtForm block runs from 301 to 340, plus
    ''' the stray 2500.
    ''' </summary>
    Public Const ID_MacmtFormAxixMaxLblCaption As Short = 304
    Public Const ID_MacmtFormAxixMinLblCaption As Short = 305
    Public Const ID_MacmtFormFrame1Caption As Short = 306
    ''' <summary>
    ''' MacmtForm's X and Y keys, 307 and 308, are its own. LashdForm, ClumpForm, TapinForm,
    ''' HoldrForm and WshotForm each declare separate X or Y keys, so captions that look alike can
    ''' pick different texts.
    ''' </summary>
    Public Const ID_MacmtFormXCaption As Short = 307
    Public Const ID_MacmtFormYCaption As Short = 308
    Public Const ID_MacmtFormOgzxLblCaption As Short = 309
    Public Const ID_MacmtFormEneFrmCaption As Short = 310
    Public Const ID_MacmtFormMCodeLblCaption As Short = 311
    Public Const ID_MacmtFormStartCaption As Short = 312
    Public Const ID_MacmtFormEndCaption As Short = 313
    Public Const ID_MacmtFormAirBlowFrmCaption As Short = 314
    Public Const ID_MacmtFormFrame2Caption As Short = 318
    ''' <summary>
    ''' Label6_22 down to Label6_16 take the rising keys 319 to 325, with Cyox at 321 in between,
    ''' and Label6_20 has no key at all. Suffix order and key order do not match.
    ''' </summary>
    Public Const ID_MacmtFormLabel6_22Caption As Short = 319
    Public Const ID_MacmtFormLabel6_21Caption As Short = 320
    Public Const ID_MacmtFormCyoxLblCaption As Short = 321
    Public Const ID_MacmtFormLabel6_19Caption As Short = 322
    Public Const ID_MacmtFormLabel6_18Caption As Short = 323
    Public Const ID_MacmtFormLabel6_17Caption As Short = 324
    Public Const ID_MacmtFormLabel6_16Caption As Short = 325
    Public Const ID_MacmtFormDaixLblCaption As Short = 326
    Public Const ID_MacmtFormLabel1Caption As Short = 327
    Public Const ID_MacmtFormMtpxLblCaption As Short = 328
    Public Const ID_MacmtFormNbaxLblCaption As Short = 329
    Public Const ID_MacmtFormNbpxLblCaption As Short = 330
    Public Const ID_MacmtFormPrsxLblCaption As Short = 331
    Public Const ID_MacmtFormHitxLblCaption As Short = 332
    Public Const ID_MacmtFormMwtxLblCaption As Short = 333
    Public Const ID_MacmtFormPfmxLblCaption As Short = 334
    Public Const ID_MacmtFormTonxLblCaption As Short = 335
    Public Const ID_MacmtFormStgxCmbLblCaption As Short = 336
    Public Const ID_MacmtFormTfmxCmbLblCaption As Short = 337
    '20070209
    Public Const ID_MacmtFormSIUnitsKNCaption As Short = 338
    ''' <summary>
    ''' The kN and TONF keys take 338 and 339. 340 is already held by the TableUpFrm caption
    ''' declared below, so the next free MacmtForm value is 341, and nothing uses 341 to 400.
    ''' </summary>
    Public Const ID_MacmtFormSIUnitsTONFCaption As Short = 339

    ''' <summary>
    ''' This MacmtForm caption is 2500, outside MacmtForm's 301 to 340 range and right before the
    ''' IDS_ constants at 2501 to 2507. So 2500 is taken even though that group seems to start at
    ''' 2501.
    ''' </summary>
    Public Const ID_MacmtFormAddTimeBtnCaption As Short = 2500 '20070320
    '2005/12/20
    Public Const ID_MacmtFormTableUpFrmCaption As Short = 340
    '-----SetuChildren
    Public Const ID_SetuChildrenFormTypkLbl_LCaption As Short = 401
    ''' <summary>
    ''' SetuChildren keys start at 401. The TypkLbl_ series fills 401 to 411, and the Label1_ names
    ''' begin at 412.
    ''' </summary>
    Public Const ID_SetuChildrenFormTypkLbl_KCaption As Short = 402
    Public Const ID_SetuChildrenFormTypkLbl_PCaption As Short = 403
    Public Const ID_SetuChildrenFormTypkLbl_U5Caption As Short = 404
    Public Const ID_SetuChildrenFormTypkLbl_U4Caption As Short = 405
    Public Const ID_SetuChildrenFormTypkLbl_U3Caption As Short = 406
    Public Const ID_SetuChildrenFormTypkLbl_U2Caption As Short = 407
    Public Const ID_SetuChildrenFormTypkLbl_U1Caption As Short = 408
    Public Const ID_SetuChildrenFormTypkLbl_UCaption As Short = 409
    Public Const ID_SetuChildrenFormTypkLbl_HCaption As Short = 410
    Public Const ID_SetuChildrenFormTypkLbl_MCaption As Short = 411
    Public Const ID_SetuChildrenFormLabel1_PtmxCaption As Short = 412
    Public Const ID_SetuChildrenFormLabel1_PiasCaption As Short = 413
    Public Const ID_SetuChildrenFormLabel1_BmaxCaption As Short = 414
    Public Const ID_SetuChildrenFormLabel1_AsistCaption As Short = 415
    Public Const ID_SetuChildrenFormLabel1_GflxCaption As Short = 416
    Public Const ID_SetuChildrenFormLabel1_GkdxCaption As Short = 417
    Public Const ID_SetuChildrenFormLabel1_DutxCaption As Short = 418
    Public Const ID_SetuChildrenFormLabel1_FrqxCaption As Short = 419
    Public Const ID_SetuChildrenFormLabel1_OutxCaption As Short = 420
    Public Const ID_SetuChildrenFormLabel1_SpdxCaption As Short = 421
    Public Const ID_SetuChildrenFormLabel1_TypeBCaption As Short = 422
    Public Const ID_SetuChildrenFormLabel1_TypeSCaption As Short = 423
    Public Const ID_SetuChildrenFormLabel1_PulsCaption As Short = 424
    Public Const ID_SetuChildrenFormLabel1_PnoxCaption As Short = 425
    Public Const ID_SetuChildrenFormLabel1_FcsxCaption As Short = 426
    Public Const ID_SetuChildrenFormLabel1_GstxCaption As Short = 427
    ''' <summary>
    ''' 428 is not used here, nor are 433 to 437, 442, 446 to 448 and 466 further on. After the last
    ''' value, 493, only 494 to 499 remain before CopyForm's 500.
    ''' </summary>
    Public Const ID_SetuChildrenFormLabel1_DataCaption As Short = 429
    Public Const ID_SetuChildrenFormLabel1_EgsxCaption As Short = 430
    Public Const ID_SetuChildrenFormLabel1_ApsxCaption As Short = 431
    Public Const ID_SetuChildrenFormLabel1_OstxCaption As Short = 432
    ''' <summary>
    ''' Label1_148 is 438 while Label1_143 is 440. Look a key up here by the constant's name rather
    ''' than working it out from the control's number.
    ''' </summary>
    Public Const ID_SetuChildrenFormLabel1_148Caption As Short = 438
    Public Const ID_SetuChildrenFormLabel1_RdsxCaption As Short = 439
    Public Const ID_SetuChildrenFormLabel1_143Caption As Short = 440
    Public Const ID_SetuChildrenFormLabel1_142Caption As Short = 441
    Public Const ID_SetuChildrenFormLabel1_136Caption As Short = 443
    Public Const ID_SetuChildrenFormLabel1_135Caption As Short = 444
    Public Const ID_SetuChildrenFormLabel1_149Caption As Short = 445
    Public Const ID_SetuChildrenFormOfstxLabel1_131Caption As Short = 449
    Public Const ID_SetuChildrenFormLabel1_130Caption As Short = 450
    Public Const ID_SetuChildrenFormLabelChgTimeCaption As Short = 451
    Public Const ID_SetuChildrenFormLabel1_126Caption As Short = 452
    Public Const ID_SetuChildrenFormLabel1_StnmxCaption As Short = 453
    Public Const ID_SetuChildrenFormLabel1_123Caption As Short = 454
    Public Const ID_SetuChildrenFormLabel1_122Caption As Short = 455
    Public Const ID_SetuChildrenFormLabel1_121Caption As Short = 456
    Public Const ID_SetuChildrenFormLabel1_115Caption As Short = 457
    Public Const ID_SetuChildrenFormFrame1_1Caption As Short = 458
    ''' <summary>
    ''' The plain ON and OFF keys at 459 and 460 are separate from the GpsxON/GpsxOFF and
    ''' 141ON/141OFF pairs at 485 to 488, so each pair can carry its own text.
    ''' </summary>
    Public Const ID_SetuChildrenFormONCaption As Short = 459
    Public Const ID_SetuChildrenFormOFFCaption As Short = 460
    Public Const ID_SetuChildrenFormFrame1_0Caption As Short = 461
    Public Const ID_SetuChildrenFormFrame1_3Caption As Short = 462
    Public Const ID_SetuChildrenFormLabel1_MaxValueCaption As Short = 463
    Public Const ID_SetuChildrenFormGTCaption As Short = 464
    Public Const ID_SetuChildrenFormLabel1_GECaption As Short = 465
    Public Const ID_SetuChildrenFormLabel1_ANFINICaption As Short = 467
    Public Const ID_SetuChildrenFormFrame1_4Caption As Short = 468
    Public Const ID_SetuChildrenFormFrame1_5Caption As Short = 469
    Public Const ID_SetuChildrenFormConditionCaption As Short = 470
    Public Const ID_SetuChildrenFormLengthCaption As Short = 471
    Public Const ID_SetuChildrenFormWidthCaption As Short = 472
    Public Const ID_SetuChildrenFormFrame1_6Caption As Short = 473
    Public Const ID_SetuChildrenFormFrame1_7Caption As Short = 474
    Public Const ID_SetuChildrenFormFrame1_8Caption As Short = 475
    Public Const ID_SetuChildrenFormLabel1_74Caption As Short = 476
    Public Const ID_SetuChildrenFormLabel2_2Caption As Short = 477
    Public Const ID_SetuChildrenFormLabel2_1Caption As Short = 478
    Public Const ID_SetuChildrenFormLabel2_0Caption As Short = 479
    ''' <summary>
    ''' Tab0 to Tab3 are consecutive, 480 to 483, so tab n has key 480 + n. For Tab2 that gives 482.
    ''' </summary>
    Public Const ID_SetuChildrenFormTab0Caption As Short = 480
    Public Const ID_SetuChildrenFormTab1Caption As Short = 481
    Public Const ID_SetuChildrenFormTab2Caption As Short = 482
    Public Const ID_SetuChildrenFormTab3Caption As Short = 483
    Public Const ID_SetuChildrenFormGT000Caption As Short = 484
    Public Const ID_SetuChildrenFormLabel1_GpsxONCaption As Short = 485
    Public Const ID_SetuChildrenFormLabel1_GpsxOFFCaption As Short = 486
    Public Const ID_SetuChildrenFormLabel1_141ONCaption As Short = 487
    Public Const ID_SetuChildrenFormLabel1_141OFFCaption As Short = 488
    Public Const ID_SetuChildrenFormDetailBtnCaption As Short = 489 'ATC

    ''' <summary>
    ''' These four names have no Caption suffix, unlike the rest of the block, but they continue the
    ''' numbering straight after DetailBtn at 489, from 490 to 493.
    ''' </summary>
    Public Const ID_SetuChildrenFormLabel1_Pierce As Short = 490
    Public Const ID_SetuChildrenFormLabel1_No As Short = 491
    Public Const ID_SetuChildrenFormLabel1_Head As Short = 492
    Public Const ID_SetuChildrenFormLabel1_Control As Short = 493
    '-----CopyForm
    Public Const ID_CopyFormCaption As Short = 500
    ''' <summary>
    ''' CopyForm has only 500 and 501, and 502 to 599 are unused up to the ClumpForm keys.
    ''' </summary>
    Public Const ID_CopyFormLabel1Caption As Short = 501

    ''' <summary>
    ''' The ClumpForm keys have no heading line above them. They fill 600 to 615 without gaps, and
    ''' while the values rise from 601 the suffixes fall from 17 to 13.
    ''' </summary>
    Public Const ID_ClumpFormLabel1_17Caption As Short = 601
    Public Const ID_ClumpFormLabel1_16Caption As Short = 602
    Public Const ID_ClumpFormLabel1_15Caption As Short = 603
    Public Const ID_ClumpFormLabel1_14Caption As Short = 604
    Public Const ID_ClumpFormLabel1_13Caption As Short = 605
    ''' <summary>
    ''' This is declared after 605, but its value 600 is the lowest of the ClumpForm IDs.
    ''' Declaration order does not follow value order, so check values, not position, when picking a
    ''' new one.
    ''' </summary>
    Public Const ID_ClumpFormLabel1_18Caption As Short = 600
    Public Const ID_ClumpFormYCaption As Short = 606
    Public Const ID_ClumpFormLabel1_11Caption As Short = 607
    Public Const ID_ClumpFormLabel1_9Caption As Short = 608
    Public Const ID_ClumpFormLabel1_8Caption As Short = 609
    Public Const ID_ClumpFormLabel1_6Caption As Short = 610
    Public Const ID_ClumpFormLabel1_4Caption As Short = 611
    Public Const ID_ClumpFormLabel1_2Caption As Short = 612
    Public Const ID_ClumpFormLabel1_1Caption As Short = 613
    ''' <summary>
    ''' Label1_19 and Label1_20 end the ClumpForm block at 614 and 615. 616 to 700 are unused before
    ''' TakeOutForm.
    ''' </summary>
    Public Const ID_ClumpFormLabel1_19Caption As Short = 614
    Public Const ID_ClumpFormLabel1_20Caption As Short = 615

    '-----TakeOutForm
    Public Const ID_TakeOutFormFrame1Caption As Short = 701
    ''' <summary>
    ''' TakeOutForm fills 701 to 726 without gaps. The Label10_ suffixes run 22, 21, 20 and then 28
    ''' down to 24, so find a control's key by its name.
    ''' </summary>
    Public Const ID_TakeOutFormLabel10_22Caption As Short = 702
    Public Const ID_TakeOutFormLabel10_21Caption As Short = 703
    Public Const ID_TakeOutFormLabel10_20Caption As Short = 704
    Public Const ID_TakeOutFormFrame13_2Caption As Short = 705
    Public Const ID_TakeOutFormLabel10_28Caption As Short = 706
    Public Const ID_TakeOutFormLabel10_27Caption As Short = 707
    Public Const ID_TakeOutFormLabel10_26Caption As Short = 708
    Public Const ID_TakeOutFormLabel10_25Caption As Short = 709
    Public Const ID_TakeOutFormLabel10_24Caption As Short = 710
    Public Const ID_TakeOutFormFrame13_1Caption As Short = 711
    Public Const ID_TakeOutFormLabel10_17Caption As Short = 712
    Public Const ID_TakeOutFormLabel10_16Caption As Short = 713
    Public Const ID_TakeOutFormFrame16Caption As Short = 714
    Public Const ID_TakeOutFormFrame15Caption As Short = 715
    Public Const ID_TakeOutFormLabel10_13Caption As Short = 716
    Public Const ID_TakeOutFormLabel10_12Caption As Short = 717
    Public Const ID_TakeOutFormFrame14Caption As Short = 718
    ''' <summary>
    ''' Form2 at 719 comes before Form1 at 720, so the digit in these names does not give the order
    ''' of the keys.
    ''' </summary>
    Public Const ID_TakeOutForm2Caption As Short = 719
    Public Const ID_TakeOutForm1Caption As Short = 720
    Public Const ID_TakeOutFormLabel10_11Caption As Short = 721
    Public Const ID_TakeOutFormLabel10_8Caption As Short = 722
    Public Const ID_TakeOutFormXMinCaption As Short = 723
    Public Const ID_TakeOutFormXMaxCaption As Short = 724
    Public Const ID_TakeOutFormFrame13_0Caption As Short = 725
    ''' <summary>
    ''' 726 is the last of the TakeOutForm captions, and 727 to 800 are unused.
    ''' </summary>
    Public Const ID_TakeOutFormLabel10_23Caption As Short = 726

    '-----SetudanPstForm
    Public Const ID_SetudanCpyFormCaption As Short = 801
    ''' <summary>
    ''' The SetudanCpyForm keys are 801 to 804. Label1_2 to Label1_0 take 802 to 804, in reverse
    ''' suffix order.
    ''' </summary>
    Public Const ID_SetudanCpyFormLabel1_2Caption As Short = 802
    Public Const ID_SetudanCpyFormLabel1_1Caption As Short = 803
    Public Const ID_SetudanCpyFormLabel1_0Caption As Short = 804
    '-----Tapin_infNCTの追加

    '-----TapinForm
    Public Const ID_TapinFormLabel75_2Caption As Short = 901
    ''' <summary>
    ''' TapinForm fills 901 to 919 without gaps. Label75_0 is 916, not 901, so its suffix cannot be
    ''' used to compute its key.
    ''' </summary>
    Public Const ID_TapinFormLabel75_3Caption As Short = 902
    Public Const ID_TapinFormXCaption As Short = 903
    Public Const ID_TapinFormYCaption As Short = 904
    Public Const ID_TapinFormLabel75_5Caption As Short = 905
    Public Const ID_TapinFormLabel75_7Caption As Short = 906
    Public Const ID_TapinFormLabel75_12Caption As Short = 907
    Public Const ID_TapinFormLabel75_6Caption As Short = 908
    Public Const ID_TapinFormLabel75_13Caption As Short = 909
    Public Const ID_TapinFormLabel75_14Caption As Short = 910
    Public Const ID_TapinFormLabel75_15Caption As Short = 911
    Public Const ID_TapinFormLabel75_16Caption As Short = 912
    Public Const ID_TapinFormLabel75_17Caption As Short = 913
    Public Const ID_TapinFormLabel75_18Caption As Short = 914
    Public Const ID_TapinFormLabel75_19Caption As Short = 915
    Public Const ID_TapinFormLabel75_0Caption As Short = 916
    ''' <summary>
    ''' LX, RX and Height close the TapinForm block at 917 to 919, and 920 to 1000 are unused.
    ''' </summary>
    Public Const ID_TapinFormLXCaption As Short = 917
    Public Const ID_TapinFormRXCaption As Short = 918
    Public Const ID_TapinFormHeightCaption As Short = 919

    '-----ZengoForm
    Public Const ID_ZengoFormITAMCodeCaption As Short = 1001
    ''' <summary>
    ''' ZengoForm fills 1001 to 1011 without gaps. 1012 to 1101 are free, since the next key
    ''' declared is SetudanForm's 1102.
    ''' </summary>
    Public Const ID_ZengoFormKoutaiMCodeCaption As Short = 1002
    Public Const ID_ZengoFormBETWEENCaption As Short = 1003
    Public Const ID_ZengoFormMCodeCaption As Short = 1004

    ''' <summary>
    ''' ZengoForm's Max and Min at 1005 and 1006 are its own. HassinkiForm has a separate Max at
    ''' 1203, and SubPunchInfForm its own Min and Max at 2403 and 2404.
    ''' </summary>
    Public Const ID_ZengoFormMaxCaption As Short = 1005
    Public Const ID_ZengoFormMinCaption As Short = 1006

    Public Const ID_ZengoFormLabel67_7Caption As Short = 1007
    Public Const ID_ZengoFormLabel67_4Caption As Short = 1008
    Public Const ID_ZengoFormLabel67_2Caption As Short = 1009
    Public Const ID_ZengoFormLabel67_3Caption As Short = 1010
    Public Const ID_ZengoFormLabel67_0Caption As Short = 1011
    '-----SetudanForm

    Public Const ID_SetudanFormCpyBtnCaption As Short = 1102
    Public Const ID_SetudanFormDelBtnCaption As Short = 1103

    Public Const ID_SetudanFormLabel1Caption As Short = 1105
    Public Const ID_SetudanFormLabel2Caption As Short = 1106
    ''' <summary>
    ''' 1107 to 1115 continue the SetudanForm numbering but are general captions and NC read titles,
    ''' so new SetudanForm IDs must avoid them. 1101 and 1104 are not used in this block.
    ''' </summary>
    Public Const ID_CHG_CAPTION As Short = 1107

    '20071217
    '----ADD_Caption
    Public Const ID_ADD_CAPTION As Short = 1108

    '----NCREADタイトル  date20071205いっしょ
    Public Const ID_TITLE_NC_DEV_NAME As Short = 1109  '区分 フォームキャプションにおく
    ''' <summary>
    ''' The ID_TITLE_ keys run 1109 to 1112 without gaps, with ZAIRYO last at 1112.
    ''' </summary>
    Public Const ID_TITLE_ZAISITU As Short = 1110
    Public Const ID_TITLE_ITAATU As Short = 1111
    Public Const ID_TITLE_ZAIRYO As Short = 1112

    '----20080104
    Public Const ID_NCREAD_CAPTION As Short = 1113
    '----date20071210
    Public Const ID_ETCNCSET_CAPTION As Short = 1114 'その他のNC設定date20071210
    '----20071221
    Public Const ID_LaserPiasBtn_CAPTION As Short = 1115

    '-----HassinkiForm
    Public Const ID_HassinkiFormLabel21_0Caption As Short = 1202
    ''' <summary>
    ''' 1116 to 1201 are unused, so HassinkiForm's first key is 1202. Its keys end at 1207, and 1208
    ''' to 1300 are free before NCForm.
    ''' </summary>
    Public Const ID_HassinkiFormMaxCaption As Short = 1203
    Public Const ID_HassinkiFormLabel21_7Caption As Short = 1204
    Public Const ID_HassinkiFormLabel21_5Caption As Short = 1205
    Public Const ID_HassinkiFormLabel21_4Caption As Short = 1206
    Public Const ID_HassinkiFormLabel21_2Caption As Short = 1207
    '-----NCForm

    Public Const ID_NCFormLabel51_0Caption As Short = 1301
    ''' <summary>
    ''' In the Arcx option pair, _0 and _1 take 1302 and 1303 in suffix order. In the Untx pair
    ''' below, _1 has the lower value, 1304, and _0 has 1305.
    ''' </summary>
    Public Const ID_NCFormNCPArcxOpt_0Caption As Short = 1302
    Public Const ID_NCFormNCPArcxOpt_1Caption As Short = 1303
    Public Const ID_NCFormNCPUntxOpt_1Caption As Short = 1304
    Public Const ID_NCFormNCPUntxOpt_0Caption As Short = 1305
    Public Const ID_NCFormLabel51_22Caption As Short = 1306
    Public Const ID_NCFormNCPPmxxLblCaption As Short = 1307
    Public Const ID_NCFormNCPCpuxLblCaption As Short = 1308
    Public Const ID_NCFormNCPG25xLblCaption As Short = 1309
    Public Const ID_NCFormNCPAdrxLblCaption As Short = 1310
    Public Const ID_NCFormNCPPtnxLblCaption As Short = 1311
    Public Const ID_NCFormLabel51_10Caption As Short = 1312
    Public Const ID_NCFormLabel51_9Caption As Short = 1313
    Public Const ID_NCFormNCPUmvxLblCaption As Short = 1314
    Public Const ID_NCFormNCPArcxLblCaption As Short = 1315
    Public Const ID_NCFormNCPMxfxLblCaption As Short = 1316
    Public Const ID_NCFormNCPUmmxLblCaption As Short = 1317
    Public Const ID_NCFormLabel51_4Caption As Short = 1318
    Public Const ID_NCFormLabel51_3Caption As Short = 1319
    Public Const ID_NCFormLabel51_2Caption As Short = 1320
    Public Const ID_NCFormLabel51_1Caption As Short = 1321
    ''' <summary>
    ''' The shax option pair and its label, 1322 to 1324, are the last keys under the NCForm
    ''' heading.
    ''' </summary>
    Public Const ID_NCFormNCPshaxOpt_0Caption As Short = 1322
    Public Const ID_NCFormNCPshaxOpt_1Caption As Short = 1323
    Public Const ID_NCFormNCPshaxLblCaption As Short = 1324
    '-----WshotForm
    Public Const ID_NCPdriver_filexLblCaption As Short = 1325

    ''' <summary>
    ''' WshotForm starts here at 1401. The key just above, 1325, has an NCP name and continues the
    ''' NCForm run straight after 1324, which leaves 1326 to 1400 unused.
    ''' </summary>
    Public Const ID_WshotFormLabel33_13Caption As Short = 1401
    Public Const ID_WshotFormLabel33_12Caption As Short = 1402
    Public Const ID_WshotFormYCaption As Short = 1403
    Public Const ID_WshotFormLabel33_10Caption As Short = 1404

    Public Const ID_WshotFormLabel33_8Caption As Short = 1405
    Public Const ID_WshotFormLabel33_7Caption As Short = 1406
    Public Const ID_WshotFormLabel33_6Caption As Short = 1407
    Public Const ID_WshotFormLabel33_5Caption As Short = 1408
    Public Const ID_WshotFormLabel33_3Caption As Short = 1409
    Public Const ID_WshotFormLabel33_1Caption As Short = 1410
    ''' <summary>
    ''' The HoldrForm captions 1411 to 1417 sit inside the WshotForm numbering, between 1410 and
    ''' 1418. A new WshotForm ID cannot simply take the number after 1410.
    ''' </summary>
    Public Const ID_HoldrFormLabel7_2Caption As Short = 1411
    Public Const ID_HoldrFormLabel7_3Caption As Short = 1412
    Public Const ID_HoldrFormYCaption As Short = 1413

    Public Const ID_HoldrFormLabel7_5Caption As Short = 1414
    Public Const ID_HoldrFormLabel7_7Caption As Short = 1415
    Public Const ID_HoldrFormLabel7_8Caption As Short = 1416
    Public Const ID_HoldrFormLabel7_9Caption As Short = 1417
    ''' <summary>
    ''' Label33_14 at 1418 is a WshotForm key even though it is declared after the HoldrForm keys.
    ''' 1419 to 1500 are unused.
    ''' </summary>
    Public Const ID_WshotFormLabel33_14Caption As Short = 1418
    '-----Warpgレベルから作る; 同一背番号あり;
    '-----TrnptForm
    Public Const ID_TrnptFormFrame2Caption As Short = 1501
    ''' <summary>
    ''' TrnptForm fills 1501 to 1520 without gaps, and 1521 to 1600 are free before LashdForm.
    ''' </summary>
    Public Const ID_TrnptFormLabel9_13Caption As Short = 1502
    Public Const ID_TrnptFormLabel9_12Caption As Short = 1503
    Public Const ID_TrnptFormDaikeiCaption As Short = 1504
    Public Const ID_TrnptFormSyokeiCaption As Short = 1505
    Public Const ID_TrnptFormFrame1Caption As Short = 1506
    Public Const ID_TrnptFormLabel9_7Caption As Short = 1507
    Public Const ID_TrnptFormLabel9_6Caption As Short = 1508
    Public Const ID_TrnptFormFrame12_0Caption As Short = 1509
    Public Const ID_TrnptFormFrame12_1Caption As Short = 1510
    ''' <summary>
    ''' The TRNChkx option pair is reversed: Opt_1 is 1511 and Opt_0 is 1512.
    ''' </summary>
    Public Const ID_TrnptFormTRNChkxOpt_1Caption As Short = 1511
    Public Const ID_TrnptFormTRNChkxOpt_0Caption As Short = 1512
    Public Const ID_TrnptFormLabel9_1Caption As Short = 1513
    Public Const ID_TrnptFormLabel9_2Caption As Short = 1514
    Public Const ID_TrnptFormLabel9_8Caption As Short = 1515
    Public Const ID_TrnptFormLabel9_14Caption As Short = 1516
    Public Const ID_TrnptFormLabel9_15Caption As Short = 1517
    Public Const ID_TrnptFormLabel9_16Caption As Short = 1518
    Public Const ID_TrnptFormLabel9_18Caption As Short = 1519
    Public Const ID_TrnptFormLabel9_19Caption As Short = 1520
    '-----LashdForm
    Public Const ID_LashdFormFrame2Caption As Short = 1601
    ''' <summary>
    ''' LashdForm fills 1601 to 1629 without gaps. Its Label11_ and Frame17_ suffixes are not in
    ''' order, so each key has to be read from its own line.
    ''' </summary>
    Public Const ID_LashdFormLabel11_7Caption As Short = 1602
    Public Const ID_LashdFormLabel11_8Caption As Short = 1603
    Public Const ID_LashdFormLabel11_9Caption As Short = 1604
    Public Const ID_LashdFormLabel11_10Caption As Short = 1605
    Public Const ID_LashdFormFrame1Caption As Short = 1606
    Public Const ID_LashdFormLabel11_32Caption As Short = 1607
    Public Const ID_LashdFormLabel11_29Caption As Short = 1608
    Public Const ID_LashdFormXCaption As Short = 1609
    Public Const ID_LashdFormYCaption As Short = 1610
    Public Const ID_LashdFormLabel11_3Caption As Short = 1611
    Public Const ID_LashdFormFrame17_8Caption As Short = 1612
    Public Const ID_LashdFormFrame18_1Caption As Short = 1613
    ''' <summary>
    ''' Here Form1 and Form2 take 1614 and 1615 in name order, unlike TakeOutForm, where Form2 has
    ''' the lower key.
    ''' </summary>
    Public Const ID_LashdForm1Caption As Short = 1614
    Public Const ID_LashdForm2Caption As Short = 1615
    Public Const ID_LashdFormFrame18_0Caption As Short = 1616
    Public Const ID_LashdFormFrame17_7Caption As Short = 1617
    Public Const ID_LashdFormFrame17_6Caption As Short = 1618
    Public Const ID_LashdFormFrame17_3Caption As Short = 1619
    Public Const ID_LashdFormFrame17_2Caption As Short = 1620
    Public Const ID_LashdFormFrame17_1Caption As Short = 1621
    Public Const ID_LashdFormFrame17_0Caption As Short = 1622
    Public Const ID_LashdFormLabel11_0Caption As Short = 1623
    Public Const ID_LashdFormLabel11_16Caption As Short = 1624
    Public Const ID_LashdFormLabel11_15Caption As Short = 1625
    Public Const ID_LashdFormLabel11_14Caption As Short = 1626
    Public Const ID_LashdFormLabel11_13Caption As Short = 1627
    Public Const ID_LashdFormLabel11_12Caption As Short = 1628
    Public Const ID_LashdFormLabel11_11Caption As Short = 1629
    ''' <summary>
    ''' These three jump to 1640 to 1642, leaving 1630 to 1639 unused between them and the LashdForm
    ''' captions above.
    ''' </summary>
    Public Const ID_LC1_SIZEPR As Short = 1640    '20070208
    ''' <summary>
    ''' YMIN and YMAX follow the SIZEPR key at 1640 as 1641 and 1642. 1643 to 1699 are unused before
    ''' NCReadForm.
    ''' </summary>
    Public Const ID_LC1_SIZEPR_YMIN As Short = 1641
    Public Const ID_LC1_SIZEPR_YMAX As Short = 1642
    '--NCReadForm

    Public Const ID_NCReadForm_Caption As Short = 1700
    ''' <summary>
    ''' NCReadForm keys run 1700 to 1709 without gaps, with the caption at 1700. 1710 to 1799 are
    ''' unused.
    ''' </summary>
    Public Const ID_NCReadForm_Label1 As Short = 1701
    Public Const ID_NCReadForm_Frame1 As Short = 1702
    Public Const ID_NCReadForm_FS16TypeOpt As Short = 1703
    Public Const ID_NCReadForm_AMNCTypeOpt As Short = 1704
    Public Const ID_NCReadForm_Label2 As Short = 1705
    Public Const ID_NCReadForm_AMNC_FTypeOpt As Short = 1706
    Public Const ID_NCReadForm_CommandBtn As Short = 1707
    ''' <summary>
    ''' Opt2 and Opt3 come after CommandBtn, at 1708 and 1709, so the AMNC_FType option keys are
    ''' split: 1706, then 1708 and 1709.
    ''' </summary>
    Public Const ID_NCReadForm_AMNC_FTypeOpt2 As Short = 1708
    Public Const ID_NCReadForm_AMNC_FTypeOpt3 As Short = 1709

    ''' <summary>
    ''' ID_SHAFTFrm is 1800, while the other SHAFT labels are 1826 to 1830. 1801 and 1823 are unused
    ''' in this block.
    ''' </summary>
    Public Const ID_SHAFTFrm As Short = 1800

    '----------------------------------------------
    Public Const ID_MCN_CLFrm As Short = 1802
    ''' <summary>
    ''' The MCN_ keys fill 1802 to 1811 inside the 1800 block that ID_SHAFTFrm opens. The
    ''' SLIDE_CLUMP keys follow at 1812.
    ''' </summary>
    Public Const ID_MCN_CL_WidthLbl As Short = 1803

    Public Const ID_MCN_CL_T_WidthLbl As Short = 1804
    Public Const ID_MCN_CL_B_WidthLbl As Short = 1805
    Public Const ID_MCN_GenLbl As Short = 1806
    Public Const ID_MCN_CL_GenFixLbl As Short = 1807

    Public Const ID_MCN_CL_GenSldLbl As Short = 1808
    Public Const ID_MCN_Spare_CL_DistLbl As Short = 1809
    Public Const ID_MCN_Atc_FlagLbl As Short = 1810
    Public Const ID_MCN_Position_YLbl As Short = 1811

    '----スライドクランプ情報設定フォーム
    Public Const ID_SLIDE_CLUMPFrm As Short = 1812
    ''' <summary>
    ''' This name begins SLID_ rather than SLIDE_, so a search for SLIDE_CLUMP misses it. Its key is
    ''' 1813, right after the SLIDE_CLUMPFrm key at 1812.
    ''' </summary>
    Public Const ID_SLID_CLUMPStrock_headLbl As Short = 1813

    Public Const ID_SLIDE_CLUMPSpace1Lbl As Short = 1814
    Public Const ID_SLIDE_CLUMPSpace2Lbl As Short = 1815
    Public Const ID_SLIDE_CLUMPSpace3Lbl As Short = 1816

    '----上型情報設定フォーム
    Public Const ID_UL_INFFrm As Short = 1817
    ''' <summary>
    ''' The UL_INF keys run 1817 to 1825 with 1823 skipped, so Carr_PartslLbl is 1824, not 1823.
    ''' </summary>
    Public Const ID_UL_INFKindLbl As Short = 1818
    Public Const ID_UL_INFEnd_Std_PsLbl As Short = 1819
    Public Const ID_UL_INFCenter_Std_PsLbl As Short = 1820
    Public Const ID_UL_INFTipStd_PsLbl As Short = 1821

    Public Const ID_UL_INFUL_SafetyLbl As Short = 1822
    Public Const ID_UL_INFCarr_PartslLbl As Short = 1824
    Public Const ID_UL_INFCarr_PartswLbl As Short = 1825

    '----未定:軸設定フォーム
    Public Const ID_SHAFTShaft_nameLbl As Short = 1826
    ''' <summary>
    ''' The SHAFT labels 1826 to 1830 end the 1800 block, and 1831 to 1999 are unused.
    ''' </summary>
    Public Const ID_SHAFTOriginLbl As Short = 1827
    Public Const ID_SHAFTMinus_OTLbl As Short = 1828
    Public Const ID_SHAFTStrokeLbl As Short = 1829
    Public Const ID_SHAFTPlus_OTLbl As Short = 1830
    '-----上型設定フォーム
    Public Const ID_TakeOutForm_RailMngFrm As Short = 2000

    ''' <summary>
    ''' The ID_TakeOutForm_ constants from 2000 to 2035 are a separate series from the TakeOutForm
    ''' captions at 701 to 726.
    ''' </summary>
    Public Const ID_TakeOutForm_Tk_kindLbl As Short = 2001

    ''' <summary>
    ''' The 2000 series splits into runs, each led by a Frm key: RailMngFrm at 2000, AdPadConMngFrm
    ''' at 2007, MoveRangeInfFrm at 2012 and FormatChkFrm at 2023. SubPunchInfBtn stands alone at
    ''' 2035.
    ''' </summary>
    Public Const ID_TakeOutForm_Rail_numberLbl As Short = 2002

    Public Const ID_TakeOutForm_Ad_std_xLbl As Short = 2003
    Public Const ID_TakeOutForm_Ad_std_yLbl As Short = 2004
    Public Const ID_TakeOutForm_Final_cutdevLbl As Short = 2005
    ''' <summary>
    ''' RailInfBtn 2006, PadInfBtn 2009, SensorBtn 2011 and SubPunchInfBtn 2035 match the names of
    ''' the blocks at 2100, 2200, 2300 and 2400, but each button has its own key.
    ''' </summary>
    Public Const ID_TakeOutForm_RailInfBtn As Short = 2006
    '----
    Public Const ID_TakeOutForm_AdPadConMngFrm As Short = 2007
    Public Const ID_TakeOutForm_Group_numberLbl As Short = 2008
    Public Const ID_TakeOutForm_PadInfBtn As Short = 2009
    Public Const ID_TakeOutForm_Sensor_numberLbl As Short = 2010
    Public Const ID_TakeOutForm_SensorBtn As Short = 2011
    '----
    Public Const ID_TakeOutForm_MoveRangeInfFrm As Short = 2012
    ''' <summary>
    ''' PUP has x, y and quant keys (2013 to 2015), FTR has x, quant and Parts_d keys (2016 to
    ''' 2018), and RRR has only x and quant (2019 and 2020).
    ''' </summary>
    Public Const ID_TakeOutForm_PUP_Mcon_xLbl As Short = 2013
    Public Const ID_TakeOutForm_PUP_Mcon_yLbl As Short = 2014
    Public Const ID_TakeOutForm_PUP_MquantLbl As Short = 2015
    Public Const ID_TakeOutForm_FTR_Mcon_xLbl As Short = 2016
    Public Const ID_TakeOutForm_FTR_MquantLbl As Short = 2017
    Public Const ID_TakeOutForm_FTR_Parts_dLbl As Short = 2018
    Public Const ID_TakeOutForm_RRR_Mcon_xLbl As Short = 2019
    Public Const ID_TakeOutForm_RRR_MquantLbl As Short = 2020
    Public Const ID_TakeOutForm_RTR_Y_MinLbl As Short = 2021
    Public Const ID_TakeOutForm_RTR_Y_MaxLbl As Short = 2022
    '----
    Public Const ID_TakeOutForm_FormatChkFrm As Short = 2023
    ''' <summary>
    ''' The Add_ keys 2024 to 2034 hold one key for i, a min/max pair each for j and a, and a
    ''' std/min/max triple each for h and v: h is 2027 to 2029 and v is 2030 to 2032.
    ''' </summary>
    Public Const ID_TakeOutForm_Add_iLbl As Short = 2024
    Public Const ID_TakeOutForm_Add_j_minLbl As Short = 2025
    Public Const ID_TakeOutForm_Add_j_maxLbl As Short = 2026
    Public Const ID_TakeOutForm_Add_h_stdLbl As Short = 2027
    Public Const ID_TakeOutForm_Add_h_minLbl As Short = 2028
    Public Const ID_TakeOutForm_Add_h_maxLbl As Short = 2029
    Public Const ID_TakeOutForm_Add_v_stdLbl As Short = 2030
    Public Const ID_TakeOutForm_Add_v_minLbl As Short = 2031
    Public Const ID_TakeOutForm_Add_v_maxLbl As Short = 2032
    Public Const ID_TakeOutForm_Add_a_minLbl As Short = 2033
    Public Const ID_TakeOutForm_Add_a_maxLbl As Short = 2034
    '----
    Public Const ID_TakeOutForm_SubPunchInfBtn As Short = 2035
    '-----レール情報設定フォーム
    Public Const ID_RailInfForm_Caption As Short = 2100
    ''' <summary>
    ''' RailInfForm has only 2100 to 2102, and 2103 to 2199 are unused.
    ''' </summary>
    Public Const ID_RailInfForm_On_OffLbl As Short = 2101

    Public Const ID_RailInfForm_SizeFrm As Short = 2102

    '-----パッド情報設定フォーム
    Public Const ID_PadInfForm_Caption As Short = 2200
    ''' <summary>
    ''' PadInfForm fills 2200 to 2211 without gaps, and 2212 to 2299 are unused.
    ''' </summary>
    Public Const ID_PadInfForm_GroupFrm As Short = 2201

    Public Const ID_PadInfForm_Ad_limit_xLbl As Short = 2202
    Public Const ID_PadInfForm_ApplyBtn As Short = 2203
    Public Const ID_PadInfForm_PadByRowFrm As Short = 2204
    Public Const ID_PadInfForm_RowPosition_xLbl As Short = 2205
    Public Const ID_PadInfForm_RowPosition_yLbl As Short = 2206
    Public Const ID_PadInfForm_PadInfFrm As Short = 2207

    Public Const ID_PadInfForm_KindLbl As Short = 2208
    Public Const ID_PadInfForm_SizeFrm As Short = 2209
    Public Const ID_PadInfForm_PositionFrm As Short = 2210
    Public Const ID_PadInfForm_BackBtn As Short = 2211

    '-----センサー情報設定フォーム
    Public Const ID_SensorInfForm_Caption As Short = 2300
    ''' <summary>
    ''' SensorInfForm's size and position frames reuse the frame names of PadInfForm's 2209 and
    ''' 2210, but they are separate keys, 2301 and 2302.
    ''' </summary>
    Public Const ID_SensorInfForm_SizeFrm As Short = 2301
    Public Const ID_SensorInfForm_PositionFrm As Short = 2302

    '-----副打ち抜き工程設定フォーム
    Public Const ID_SubPunchInfForm_Caption As Short = 2400
    ''' <summary>
    ''' SubPunchInfForm fills 2400 to 2412 without gaps, and 2413 to 2499 are unused.
    ''' </summary>
    Public Const ID_SubPunchInfForm_TnoLbl As Short = 2401
    Public Const ID_SubPunchInfForm_ProcFrm As Short = 2402
    Public Const ID_SubPunchInfForm_MinLbl As Short = 2403
    Public Const ID_SubPunchInfForm_MaxLbl As Short = 2404
    Public Const ID_SubPunchInfForm_InstFrm As Short = 2405
    Public Const ID_SubPunchInfForm_ShapeLbl As Short = 2406
    Public Const ID_SubPunchInfForm_RangeLbl As Short = 2407
    Public Const ID_SubPunchInfForm_SizeFrm As Short = 2408
    Public Const ID_SubPunchInfForm_Proc_angleLbl As Short = 2409
    Public Const ID_SubPunchInfForm_Sub_UseLbl As Short = 2410
    Public Const ID_SubPunchInfForm_Station_typeLbl As Short = 2411
    Public Const ID_SubPunchInfForm_Press_abilityLbl As Short = 2412

    ''' <summary>
    ''' The IDS_ keys 2501 to 2505 share their range with two ID_ keys at 2506 and 2507, the highest
    ''' caption values. 2508 to 9999 are unused before the font keys.
    ''' </summary>
    Public Const IDS_LasMatChg As Short = 2501
    Public Const IDS_LasMatChgTo As Short = 2502
    Public Const IDS_MPT_TAP As Short = 2503
    Public Const IDS_INS_POS As Short = 2504
    Public Const IDS_DET_HOLE_SIZE As Short = 2505
    Public Const ID_GroupBox_Shelf_Type As Short = 2506
    Public Const ID_CheckBox_AS_C1 As Short = 2507
    '--- Message
    '----Information--------------------
    Public Const ID_MSG_MCN0001 As Short = 30001
    ''' <summary>
    ''' Message IDs start at 30001, clear of all caption IDs and the two font IDs. Values up to
    ''' 32767 still fit in Short.
    ''' </summary>
    Public Const ID_MSG_MCN0002 As Short = 30002
    Public Const ID_MSG_MCN0003 As Short = 30003

    ''' <summary>
    ''' Each message key is 30000 plus the four digits in its name: MCN0030 is 30030 and MCN1002 is
    ''' 31002. The groups leave gaps, such as 30004 to 30029 before this one.
    ''' </summary>
    Public Const ID_MSG_MCN0030 As Short = 30030
    Public Const ID_MSG_MCN0031 As Short = 30031
    Public Const ID_MSG_MCN0032 As Short = 30032
    Public Const ID_MSG_MCN0033 As Short = 30033
    Public Const ID_MSG_MCN0034 As Short = 30034
    Public Const ID_MSG_MCN0035 As Short = 30035
    Public Const ID_MSG_MCN0036 As Short = 30036
    Public Const ID_MSG_MCN0037 As Short = 30037

    ''' <summary>
    ''' 30050 to 30085 is the longest unbroken message run, 36 keys.
    ''' </summary>
    Public Const ID_MSG_MCN0050 As Short = 30050
    Public Const ID_MSG_MCN0051 As Short = 30051
    Public Const ID_MSG_MCN0052 As Short = 30052
    Public Const ID_MSG_MCN0053 As Short = 30053
    Public Const ID_MSG_MCN0054 As Short = 30054
    Public Const ID_MSG_MCN0055 As Short = 30055
    Public Const ID_MSG_MCN0056 As Short = 30056
    Public Const ID_MSG_MCN0057 As Short = 30057
    Public Const ID_MSG_MCN0058 As Short = 30058
    Public Const ID_MSG_MCN0059 As Short = 30059
    Public Const ID_MSG_MCN0060 As Short = 30060
    Public Const ID_MSG_MCN0061 As Short = 30061
    Public Const ID_MSG_MCN0062 As Short = 30062
    Public Const ID_MSG_MCN0063 As Short = 30063
    Public Const ID_MSG_MCN0064 As Short = 30064
    Public Const ID_MSG_MCN0065 As Short = 30065
    Public Const ID_MSG_MCN0066 As Short = 30066
    Public Const ID_MSG_MCN0067 As Short = 30067
    Public Const ID_MSG_MCN0068 As Short = 30068
    Public Const ID_MSG_MCN0069 As Short = 30069
    Public Const ID_MSG_MCN0070 As Short = 30070
    Public Const ID_MSG_MCN0071 As Short = 30071
    Public Const ID_MSG_MCN0072 As Short = 30072
    Public Const ID_MSG_MCN0073 As Short = 30073
    Public Const ID_MSG_MCN0074 As Short = 30074
    Public Const ID_MSG_MCN0075 As Short = 30075
    Public Const ID_MSG_MCN0076 As Short = 30076
    Public Const ID_MSG_MCN0077 As Short = 30077
    Public Const ID_MSG_MCN0078 As Short = 30078
    Public Const ID_MSG_MCN0079 As Short = 30079
    Public Const ID_MSG_MCN0080 As Short = 30080
    Public Const ID_MSG_MCN0081 As Short = 30081
    Public Const ID_MSG_MCN0082 As Short = 30082
    Public Const ID_MSG_MCN0083 As Short = 30083
    Public Const ID_MSG_MCN0084 As Short = 30084
    Public Const ID_MSG_MCN0085 As Short = 30085

    ''' <summary>
    ''' MCN0100 stands alone at 30100. 30086 to 30099 and 30101 to 30200 are unused.
    ''' </summary>
    Public Const ID_MSG_MCN0100 As Short = 30100

    '----Warning------------------------
    Public Const ID_MSG_MCN0201 As Short = 30201
    '----Stop--------------------------
    Public Const ID_MSG_MCN0500 As Short = 30500
    ''' <summary>
    ''' The Stop heading has the pair 30500 and 30501, while Warning has only 30201 and Debug only
    ''' 30999.
    ''' </summary>
    Public Const ID_MSG_MCN0501 As Short = 30501
    '----Debug-------------------------
    Public Const ID_MSG_MCN0999 As Short = 30999

    '----Input
    Public Const ID_MSG_MCN1000 As Short = 31000
    ''' <summary>
    ''' MCN1001, that is 31001, has no key between MCN1000 and MCN1002.
    ''' </summary>
    Public Const ID_MSG_MCN1002 As Short = 31002
    Public Const ID_MSG_MCN1003 As Short = 31003

    '-----NC_READ_FENVILIN
    Public Const ID_MSG_MCN2000 As Short = 32000
    '-----FTRパラメータファイル管理(2008/02/18)
    Public Const ID_MSG_MCN3010 As Integer = 33010
    '-----既存の会コードと異なるコードを設定しようとした場合
    Public Const ID_MSG_MCN3020 As Integer = 33020
    ''' <summary>
    ''' These IDs, and 33010 and 33020 just above, are declared Integer rather than Short. Short
    ''' holds at most 32767, so a Short constant of 33010 would not compile. Any new ID above 32767
    ''' must be Integer too. The Short message IDs stop at 32000.
    ''' </summary>
    Public Const ID_MSG_MCN3021 As Integer = 33021
    ''' <summary>
    ''' By the 30000-plus-digits rule, MCN2767 is the last name whose key would still fit in Short,
    ''' since 30000 + 2767 = 32767. From MCN3010 on, the keys are Integer.
    ''' </summary>
    Public Const ID_MSG_MCN3022 As Integer = 33022
    Public Const ID_MSG_MCN3023 As Integer = 33023
    ''' <summary>
    ''' 33020 to 33025 run without gaps, while 33011 to 33019 are unused between MCN3010 and
    ''' MCN3020.
    ''' </summary>
    Public Const ID_MSG_MCN3024 As Integer = 33024 '----20080103
    '-----個別タイトル設定---20080107
    Public Const ID_MSG_MCN3025 As Integer = 33025


    ''' <summary>
    ''' Gives fm and every control nested under it the same font: regular style, size in points. Any
    ''' bold, italic or other size set in the designer is replaced. The arguments are only read,
    ''' never reassigned, so passing them ByRef does not change the caller's variables.
    ''' </summary>
    Public Sub SetUpFontName(ByRef fm As System.Windows.Forms.Control, ByRef i_fontname As String, ByRef i_fontsize As String)
        ' From here on, a statement that raises an error is skipped and execution goes on with the
        ' next one. For example, the Font constructor throws when the size is zero or negative;
        ' that control then keeps the font it had, and the caller is never told. Each recursive
        ' call sets up the same handling for its own level.
        On Error Resume Next

        ' j walks fm.Controls at one nesting level. Each recursive call declares its own j, so an
        ' inner loop never moves the outer loop's position.
        Dim j As Short
        '-----FONT_NAME----
        '-----FONT_SIZE----
        Dim xsize As Single
        ' The size text is converted once and reused for every control. If MyVal returns 9, each
        ' control gets a 9-point font, an em of 12 pixels at 96 DPI (9 × 96 / 72).
        xsize = MyVal(i_fontsize)

        ' The last argument is the GDI character-set byte passed to the Font constructor. The same
        ' value goes to every control, so all of them match.
        fm.Font = New System.Drawing.Font(i_fontname, xsize, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        ' With no child controls, Count - 1 is -1 and the loop body never runs. A leaf control
        ' passed in only has its own font set.
        For j = 0 To fm.Controls.Count - 1
            ' Only controls that have children are recursed into, so the recursion depth equals
            ' the nesting depth of the control tree. The recursive call already sets the child's
            ' own font, and the next line sets it again with the same values.
            If fm.Controls(j).Controls.Count > 0 Then SetUpFontName(fm.Controls(j), i_fontname, i_fontsize)

            ' Every control gets its own new Font object instead of sharing the one given to fm.
            fm.Controls(j).Font = New System.Drawing.Font(i_fontname, xsize, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Next j

    End Sub

End Module
