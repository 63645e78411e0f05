Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Funzioni"

    ''' <summary>
    ''' Copies the values held in the form's section fields into their on-screen controls. Each
    ''' section is a separate block, and a block runs only when its check box is ticked. The pairs
    ''' are chkQuadroL for LB, chkQuadroH for AU, and chkQuadroG for DB, DC, DF, and DN plus the
    ''' notes. An unticked section is skipped entirely, so
    ''' its controls keep whatever they showed before; nothing here clears them.
    ''' </summary>
    Private Sub RiempiCampiGHL()
        ' Any failing statement jumps to gest_Err. Unless the handler answers "N", Resume Next
        ' carries on with the statement after the one that failed. A single bad value therefore
        ' costs only that one control, and the rest of the fill still runs.
        On Error GoTo gest_Err

        'QUADRO GH


        'LB==============================================================================================================================================

        If chkQuadroL.Checked = True Then
            ' Option Strict must be off here, because the same fields are compared with 0 and
            ' assigned to Text. Every line therefore relies on implicit conversion to the
            ' control's property type. A value that cannot be converted raises an error that goes
            ' to gest_Err.
            txtLB001001.Text = LB001001
            ' Checked takes the stored value converted to Boolean. If the field is numeric, 0
            ' gives unchecked and any other number gives checked.
            chkLB001002.Checked = LB001002
            ' The second flag of row 001 is converted the same way as 002 and independently of it.
            ' Nothing here makes the two boxes exclusive, so both can end up ticked for the same
            ' record.
            chkLB001003.Checked = LB001003
            ' Zero is handled differently for this first combo. It receives the string "0" through
            ' EditValue, so zero stays an explicit value, whereas the matching combos in the later
            ' LB rows are blanked on zero. Both branches pass a string, so the editor always gets
            ' a value of the same type.
            If LB001004 = 0 Then
                ' In this branch the value is known to be zero, so the literal "0" is passed
                ' instead of a converted value. The editor is therefore left holding a non-empty
                ' value, while the later LB rows blank their combos for the same stored zero.
                cmbLB001004.EditValue = "0"
            Else
                ' Non-zero values are converted with CStr before they reach EditValue. A stored 3
                ' arrives as "3" and a stored 12 as "12", never as a number.
                cmbLB001004.EditValue = CStr(LB001004)
            End If
            ' Fields 05 to 13 are copied one for one with no FormatNumber call, unlike the
            ' recalculated txtAU001008. Each box shows whatever the implicit conversion of the
            ' stored value produces.
            txtLB001005.Text = LB001005
            txtLB001006.Text = LB001006
            txtLB001007.Text = LB001007
            txtLB001008.Text = LB001008
            txtLB001009.Text = LB001009
            txtLB001010.Text = LB001010
            txtLB001011.Text = LB001011
            txtLB001012.Text = LB001012
            txtLB001013.Text = LB001013
            txtLB001019.Text = LB001019
            txtLB001020.Text = LB001020
            ' Field 21 is the only check box after the combo in each LB row. It is converted to
            ' Boolean like 02 and 03, so a stored 0 leaves it unticked.
            chkLB001021.Checked = LB001021
            ' Field 22 closes row 001. The next statement starts row 101, so an error here that
            ' resumes still lets the next row load.
            txtLB001022.Text = LB001022
            ' The LB rows repeat every hundred in the numbering, from 001 to 401, with the same
            ' layout. Field 01 is text, 02 and 03 are check boxes, 04 is a combo, 05 to 13 plus
            ' 19, 20 and 22 are text, and 21 is a check box. Fields 14 to 18 of each row are not
            ' loaded here.
            txtLB001101.Text = LB001101
            ' The flags of row 101 are set straight from the stored values. A box ticked for a
            ' previously shown record is overwritten whenever the new value converts without
            ' error.
            chkLB001102.Checked = LB001102
            chkLB001103.Checked = LB001103
            ' A stored zero blanks the combo text instead of showing "0"; any other value is shown
            ' as its text. Every combo filled through an If on zero further down follows this same
            ' rule.
            If LB001104 = 0 Then
                cmbLB001104.Text = ""
            Else
                ' Unlike row 001, the non-zero branch writes to Text and relies on implicit
                ' conversion rather than CStr and EditValue. A stored 7 shows as "7" in the combo
                ' text.
                cmbLB001104.Text = LB001104
            End If
            txtLB001105.Text = LB001105
            txtLB001106.Text = LB001106
            txtLB001107.Text = LB001107
            txtLB001108.Text = LB001108
            txtLB001109.Text = LB001109
            txtLB001110.Text = LB001110
            txtLB001111.Text = LB001111
            txtLB001112.Text = LB001112
            txtLB001113.Text = LB001113
            txtLB001119.Text = LB001119
            txtLB001120.Text = LB001120
            chkLB001121.Checked = LB001121
            txtLB001122.Text = LB001122
            ' Row 201 starts here with the same layout as rows 001 and 101.
            txtLB001201.Text = LB001201
            chkLB001202.Checked = LB001202
            chkLB001203.Checked = LB001203
            ' The comparison with 0 needs the stored value to convert to a number. If the field
            ' held text that is not a number, the comparison itself would fail and control would
            ' go to gest_Err.
            If LB001204 = 0 Then
                cmbLB001204.Text = ""
            Else
                ' A stored 4 makes the combo text "4". A stored 0 took the blank branch above
                ' instead.
                cmbLB001204.Text = LB001204
            End If
            txtLB001205.Text = LB001205
            txtLB001206.Text = LB001206
            txtLB001207.Text = LB001207
            txtLB001208.Text = LB001208
            txtLB001209.Text = LB001209
            txtLB001210.Text = LB001210
            txtLB001211.Text = LB001211
            txtLB001212.Text = LB001212
            txtLB001213.Text = LB001213
            txtLB001219.Text = LB001219
            txtLB001220.Text = LB001220
            chkLB001221.Checked = LB001221
            txtLB001222.Text = LB001222
            ' Row 301 starts here. Its combo follows the same blank-on-zero rule as rows 101 and
            ' 201.
            txtLB001301.Text = LB001301
            chkLB001302.Checked = LB001302
            chkLB001303.Checked = LB001303
            If LB001304 = 0 Then
                cmbLB001304.Text = ""
            Else
                cmbLB001304.Text = LB001304
            End If
            txtLB001305.Text = LB001305
            txtLB001306.Text = LB001306
            txtLB001307.Text = LB001307
            txtLB001308.Text = LB001308
            txtLB001309.Text = LB001309
            txtLB001310.Text = LB001310
            txtLB001311.Text = LB001311
            txtLB001312.Text = LB001312
            txtLB001313.Text = LB001313
            txtLB001319.Text = LB001319
            txtLB001320.Text = LB001320
            chkLB001321.Checked = LB001321
            txtLB001322.Text = LB001322
            ' Row 401 is the last LB row loaded. There is no loop over rows: each of the five rows
            ' is written out statement by statement.
            txtLB001401.Text = LB001401
            chkLB001402.Checked = LB001402
            chkLB001403.Checked = LB001403
            If LB001404 = 0 Then
                cmbLB001404.Text = ""
            Else
                cmbLB001404.Text = LB001404
            End If
            txtLB001405.Text = LB001405
            txtLB001406.Text = LB001406
            txtLB001407.Text = LB001407
            txtLB001408.Text = LB001408
            txtLB001409.Text = LB001409
            txtLB001410.Text = LB001410
            txtLB001411.Text = LB001411
            txtLB001412.Text = LB001412
            txtLB001413.Text = LB001413
            txtLB001419.Text = LB001419
            txtLB001420.Text = LB001420
            chkLB001421.Checked = LB001421
            ' Last LB assignment. Nothing after this point resets LB controls, so leaving the
            ' block depends only on chkQuadroL.
            txtLB001422.Text = LB001422

        End If

        'AU==============================================================================================================================================

        If chkQuadroH.Checked = True Then

            ' Runs only when chkQuadroH is ticked. The combo values go straight into EditValue
            ' without the string conversion used for the LB combos.
            cmbAU001001.EditValue = AU001001
            ' The text and check box fields around the AU combos are converted implicitly, the
            ' same way as in the LB rows.
            txtAU001002.Text = AU001002
            chkAU001003.Checked = AU001003
            ' txtAU001004, txtAU001005 and txtAU001007 feed the KeyUp recalculation of
            ' txtAU001008. Setting Text from code raises no KeyUp, so loading them does not
            ' trigger that sum.
            txtAU001004.Text = AU001004
            txtAU001005.Text = AU001005
            ' Comparing with Nothing uses the type's default value, so a zero or an empty string
            ' skips the assignment. In that case the combo keeps what it showed before, unlike the
            ' LB combos, which are blanked on zero.
            If AU001006 <> Nothing Then cmbAU001006.EditValue = CStr(AU001006)
            txtAU001007.Text = AU001007
            ' txtAU001008 receives its own stored value and is not recomputed. With stored inputs
            ' 1000, 200 and 50 and a stored result of 700, the box keeps showing 700 until a key
            ' is released in one of the three inputs, which then writes 750.00.
            txtAU001008.Text = AU001008
            txtAU001009.Text = AU001009
            txtAU001010.Text = AU001010
            txtAU001011.Text = AU001011
            txtAU001012.Text = AU001012
            txtAU001013.Text = AU001013
            txtAU001014.Text = AU001014
            txtAU001015.Text = AU001015
            txtAU001016.Text = AU001016
            txtAU001017.Text = AU001017
            txtAU001018.Text = AU001018
            txtAU001019.Text = AU001019
            txtAU001020.Text = AU001020
            ' The AU assignments jump from 020 to 022 and then to 029, so fields 021 and 023 to
            ' 028 are not loaded by this block.
            txtAU001022.Text = AU001022
            txtAU001029.Text = AU001029
            txtAU001030.Text = AU001030
            ' The value is passed to EditValue as stored, with no zero test. A zero therefore
            ' reaches the editor as zero, whereas cmbAU001006 above is skipped on zero.
            cmbAU001031.EditValue = AU001031
            txtAU001032.Text = AU001032
            ' Same direct EditValue assignment as cmbAU001031, with no conversion and no zero
            ' test.
            cmbAU001033.EditValue = AU001033
            txtAU001034.Text = AU001034
            txtAU001035.Text = AU001035
            ' chkAU001036 is the second AU check box. Like chkAU001003, it takes the stored value
            ' converted to Boolean.
            chkAU001036.Checked = AU001036
            txtAU001037.Text = AU001037
            txtAU001038.Text = AU001038
            txtAU001039.Text = AU001039
            txtAU001040.Text = AU001040
            txtAU001041.Text = AU001041
            txtAU001042.Text = AU001042
            ' The sequence resumes at 052 after 042, so fields 043 to 051 are not loaded by this
            ' block.
            txtAU001052.Text = AU001052
            txtAU001053.Text = AU001053
            txtAU001054.Text = AU001054
            txtAU001055.Text = AU001055
            txtAU001056.Text = AU001056
            txtAU001057.Text = AU001057
            txtAU001058.Text = AU001058
            txtAU001059.Text = AU001059
            txtAU001060.Text = AU001060
            txtAU001061.Text = AU001061
            txtAU001062.Text = AU001062
            ' Fields 071 to 073 form a separate run after 062.
            txtAU001071.Text = AU001071
            txtAU001072.Text = AU001072
            txtAU001073.Text = AU001073
            ' Fields 101 to 108 form one contiguous run of text boxes.
            txtAU001101.Text = AU001101
            txtAU001102.Text = AU001102
            txtAU001103.Text = AU001103
            txtAU001104.Text = AU001104
            txtAU001105.Text = AU001105
            txtAU001106.Text = AU001106
            txtAU001107.Text = AU001107
            txtAU001108.Text = AU001108

            ' Fields 131 to 138 form the last AU run. The AU block ends after 138 with no combo or
            ' check box in these two runs.
            txtAU001131.Text = AU001131
            txtAU001132.Text = AU001132
            txtAU001133.Text = AU001133
            txtAU001134.Text = AU001134
            txtAU001135.Text = AU001135
            txtAU001136.Text = AU001136
            txtAU001137.Text = AU001137
            txtAU001138.Text = AU001138
        End If

        'DB==============================================================================================================================================

        If chkQuadroG.Checked = True Then

            ' Runs only when chkQuadroG is ticked. Plain assignments here are independent of one
            ' another, and each combo is handled on its own.
            txtDB001001.Text = DB001001
            txtDB001002.Text = DB001002
            txtDB001003.Text = DB001003
            txtDB001004.Text = DB001004
            txtDB001005.Text = DB001005
            txtDB001006.Text = DB001006
            txtDB001007.Text = DB001007
            txtDB001008.Text = DB001008
            txtDB001009.Text = DB001009
            ' chkDB001010 takes the stored value converted to Boolean, so a zero leaves it
            ' unticked.
            chkDB001010.Checked = DB001010
            ' Blank on zero, the same rule as the LB combos.
            If DB001011 = 0 Then
                cmbDB001011.Text = ""
            Else
                ' A stored 2 shows as "2". The value reaches Text through implicit conversion, as
                ' in the LB rows.
                cmbDB001011.Text = DB001011
            End If
            txtDB001012.Text = DB001012
            txtDB001013.Text = DB001013
            txtDB001021.Text = DB001021
            txtDB001022.Text = DB001022
            txtDB001023.Text = DB001023
            txtDB001024.Text = DB001024
            txtDB001025.Text = DB001025
            txtDB001026.Text = DB001026
            txtDB001027.Text = DB001027
            txtDB001028.Text = DB001028
            txtDB001029.Text = DB001029
            txtDB001030.Text = DB001030
            txtDB001031.Text = DB001031
            txtDB001032.Text = DB001032
            txtDB001033.Text = DB001033
            txtDB001034.Text = DB001034
            txtDB001035.Text = DB001035
            txtDB001036.Text = DB001036

            ' cmbDB001051 takes the stored value through EditValue with no zero test. Unlike
            ' cmbDB001011, a zero is passed on rather than blanked.
            cmbDB001051.EditValue = DB001051
            chkDB001052.Checked = DB001052
            txtDB001054.Text = DB001054
            txtDB001055.Text = DB001055

            ' The runs 061 to 064, 071 to 075, 081 to 085 and 091 to 094 have the same shape as
            ' the runs 261 to 264, 271 to 275, 281 to 285 and 291 to 294 further down, offset by
            ' 200.
            txtDB001061.Text = DB001061
            txtDB001062.Text = DB001062
            txtDB001063.Text = DB001063
            txtDB001064.Text = DB001064

            txtDB001071.Text = DB001071
            txtDB001072.Text = DB001072
            txtDB001073.Text = DB001073
            txtDB001074.Text = DB001074
            txtDB001075.Text = DB001075

            txtDB001081.Text = DB001081
            txtDB001082.Text = DB001082
            txtDB001083.Text = DB001083
            txtDB001084.Text = DB001084
            txtDB001085.Text = DB001085

            txtDB001091.Text = DB001091
            txtDB001092.Text = DB001092
            txtDB001093.Text = DB001093
            txtDB001094.Text = DB001094

            txtDB001101.Text = DB001101
            txtDB001102.Text = DB001102
            txtDB001111.Text = DB001111
            txtDB001112.Text = DB001112
            txtDB001121.Text = DB001121
            txtDB001122.Text = DB001122
            ' The 121 to 133 run has check boxes at 123 and 128. The 321 to 333 run below repeats
            ' them at 323 and 328.
            chkDB001123.Checked = DB001123
            txtDB001124.Text = DB001124
            txtDB001125.Text = DB001125
            txtDB001126.Text = DB001126
            txtDB001127.Text = DB001127
            chkDB001128.Checked = DB001128
            txtDB001131.Text = DB001131
            txtDB001132.Text = DB001132
            txtDB001133.Text = DB001133

            txtDB001141.Text = DB001141
            txtDB001142.Text = DB001142
            txtDB001143.Text = DB001143
            txtDB001151.Text = DB001151
            txtDB001152.Text = DB001152
            txtDB001153.Text = DB001153
            txtDB001161.Text = DB001161
            txtDB001162.Text = DB001162
            txtDB001163.Text = DB001163
            txtDB001164.Text = DB001164
            txtDB001165.Text = DB001165
            txtDB001166.Text = DB001166

            ' Second group of runs, numbered 200 above the group that starts at 061, with the same
            ' number of fields in each run.
            txtDB001261.Text = DB001261
            txtDB001262.Text = DB001262
            txtDB001263.Text = DB001263
            txtDB001264.Text = DB001264
            txtDB001271.Text = DB001271
            txtDB001272.Text = DB001272
            txtDB001273.Text = DB001273
            txtDB001274.Text = DB001274
            txtDB001275.Text = DB001275

            txtDB001281.Text = DB001281
            txtDB001282.Text = DB001282
            txtDB001283.Text = DB001283
            txtDB001284.Text = DB001284
            txtDB001285.Text = DB001285

            txtDB001291.Text = DB001291
            txtDB001292.Text = DB001292
            txtDB001293.Text = DB001293
            txtDB001294.Text = DB001294

            txtDB001301.Text = DB001301
            txtDB001302.Text = DB001302
            txtDB001311.Text = DB001311
            txtDB001312.Text = DB001312
            txtDB001321.Text = DB001321
            txtDB001322.Text = DB001322
            chkDB001323.Checked = DB001323
            txtDB001324.Text = DB001324
            txtDB001325.Text = DB001325
            txtDB001326.Text = DB001326
            txtDB001327.Text = DB001327
            chkDB001328.Checked = DB001328
            txtDB001331.Text = DB001331
            txtDB001332.Text = DB001332
            txtDB001333.Text = DB001333
            ' From here combos and amounts alternate in pairs, 341 with 342 up to 351 with 352.
            ' Each combo follows the blank-on-zero rule on its own, so a blank combo can sit next
            ' to a filled amount.
            If DB001341 = 0 Then
                cmbDB001341.Text = ""
            Else
                cmbDB001341.Text = DB001341
            End If
            ' Each amount is assigned whatever its combo received. Stored 0 with 150 gives a blank
            ' combo next to "150".
            txtDB001342.Text = DB001342
            If DB001343 = 0 Then
                cmbDB001343.Text = ""
            Else
                cmbDB001343.Text = DB001343
            End If
            txtDB001344.Text = DB001344
            If DB001345 = 0 Then
                cmbDB001345.Text = ""
            Else
                cmbDB001345.Text = DB001345
            End If
            txtDB001346.Text = DB001346
            If DB001347 = 0 Then
                cmbDB001347.Text = ""
            Else
                cmbDB001347.Text = DB001347
            End If
            txtDB001348.Text = DB001348
            If DB001349 = 0 Then
                cmbDB001349.Text = ""
            Else
                cmbDB001349.Text = DB001349
            End If
            txtDB001350.Text = DB001350
            If DB001351 = 0 Then
                cmbDB001351.Text = ""
            Else
                cmbDB001351.Text = DB001351
            End If
            txtDB001352.Text = DB001352
            ' After 362 the numbering jumps to 367, so fields 363 to 366 are not loaded.
            txtDB001361.Text = DB001361
            txtDB001362.Text = DB001362

            txtDB001367.Text = DB001367
            txtDB001368.Text = DB001368
            txtDB001369.Text = DB001369
            txtDB001370.Text = DB001370
            txtDB001371.Text = DB001371
            txtDB001372.Text = DB001372
            txtDB001373.Text = DB001373
            txtDB001374.Text = DB001374
            txtDB001375.Text = DB001375
            txtDB001376.Text = DB001376
            ' cmbDB001377 uses a direct EditValue assignment, so it is not blanked on zero like
            ' the neighbouring 390 and 397 combos.
            cmbDB001377.EditValue = DB001377
            txtDB001378.Text = DB001378
            txtDB001379.Text = DB001379
            txtDB001380.Text = DB001380
            txtDB001381.Text = DB001381
            txtDB001382.Text = DB001382
            txtDB001383.Text = DB001383
            txtDB001384.Text = DB001384
            txtDB001385.Text = DB001385

            If DB001390 = 0 Then
                cmbDB001390.Text = ""
            Else
                cmbDB001390.Text = DB001390
            End If
            txtDB001391.Text = DB001391
            txtDB001392.Text = DB001392
            txtDB001393.Text = DB001393
            txtDB001394.Text = DB001394

            If DB001397 = 0 Then
                cmbDB001397.Text = ""
            Else
                cmbDB001397.Text = DB001397
            End If
            txtDB001398.Text = DB001398
            txtDB001399.Text = DB001399
            txtDB001400.Text = DB001400
            ' DB001395 is loaded after 400, out of numeric order. The assignments do not depend on
            ' each other, but if the handler answers "N" at an earlier failure, statement order
            ' decides which controls were already filled.
            txtDB001395.Text = DB001395

            txtDB001403.Text = DB001403

            If DB001411 = 0 Then
                cmbDB001411.Text = ""
            Else
                cmbDB001411.Text = DB001411
            End If
            txtDB001412.Text = DB001412
            txtDB001413.Text = DB001413

            txtDB001415.Text = DB001415
            txtDB001416.Text = DB001416
            txtDB001417.Text = DB001417
            txtDB001418.Text = DB001418
            txtDB001419.Text = DB001419
            txtDB001420.Text = DB001420
            txtDB001421.Text = DB001421
            txtDB001422.Text = DB001422
            txtDB001423.Text = DB001423
            txtDB001424.Text = DB001424
            txtDB001425.Text = DB001425
            txtDB001426.Text = DB001426
            txtDB001427.Text = DB001427

            txtDB001431.Text = DB001431
            ' From 431 to 437, text boxes and blank-on-zero combos alternate: 432, 434 and 436 are
            ' combos, the odd numbers are text.
            If DB001432 = 0 Then
                cmbDB001432.Text = ""
            Else
                cmbDB001432.Text = DB001432
            End If
            txtDB001433.Text = DB001433
            If DB001434 = 0 Then
                cmbDB001434.Text = ""
            Else
                cmbDB001434.Text = DB001434
            End If
            txtDB001435.Text = DB001435
            If DB001436 = 0 Then
                cmbDB001436.Text = ""
            Else
                cmbDB001436.Text = DB001436
            End If
            txtDB001437.Text = DB001437
            txtDB001438.Text = DB001438
            txtDB001439.Text = DB001439
            txtDB001440.Text = DB001440
            txtDB001441.Text = DB001441
            txtDB001442.Text = DB001442
            txtDB001443.Text = DB001443
            ' chkDB001444 is the only check box between 431 and 472. The text boxes resume at 449,
            ' so 445 to 448 and 450 are not loaded.
            chkDB001444.Checked = DB001444
            txtDB001449.Text = DB001449
            txtDB001451.Text = DB001451
            txtDB001452.Text = DB001452
            txtDB001453.Text = DB001453
            txtDB001454.Text = DB001454
            txtDB001455.Text = DB001455
            txtDB001456.Text = DB001456
            txtDB001457.Text = DB001457
            txtDB001458.Text = DB001458
            txtDB001459.Text = DB001459

            txtDB001461.Text = DB001461

            If DB001462 = 0 Then
                cmbDB001462.Text = ""
            Else
                cmbDB001462.Text = DB001462
            End If
            txtDB001463.Text = DB001463

            If DB001464 = 0 Then
                cmbDB001464.Text = ""
            Else
                cmbDB001464.Text = DB001464
            End If
            txtDB001465.Text = DB001465
            txtDB001466.Text = DB001466
            txtDB001467.Text = DB001467
            txtDB001468.Text = DB001468
            txtDB001469.Text = DB001469
            txtDB001470.Text = DB001470
            txtDB001471.Text = DB001471
            ' chkDB001472 closes the 461 to 472 run. It is converted to Boolean like the other DB
            ' check boxes.
            chkDB001472.Checked = DB001472

            ' cmbDB001473 and cmbDB001486 below pass their values straight to EditValue.
            ' cmbDB001484 between them is blanked on zero.
            cmbDB001473.EditValue = DB001473
            txtDB001474.Text = DB001474
            txtDB001475.Text = DB001475
            txtDB001476.Text = DB001476
            txtDB001477.Text = DB001477
            txtDB001478.Text = DB001478
            txtDB001479.Text = DB001479

            txtDB001480.Text = DB001480
            txtDB001481.Text = DB001481
            txtDB001482.Text = DB001482
            txtDB001483.Text = DB001483

            If DB001484 = 0 Then
                cmbDB001484.Text = ""
            Else
                cmbDB001484.Text = DB001484
            End If
            txtDB001485.Text = DB001485

            cmbDB001486.EditValue = DB001486
            txtDB001487.Text = DB001487
            txtDB001488.Text = DB001488

            ' The A89 and B89 fields share the number 89 and are filled together, between 488 and
            ' 490.
            txtDB001A89.Text = DB001A89
            txtDB001B89.Text = DB001B89

            txtDB001490.Text = DB001490
            txtDB001491.Text = DB001491
            txtDB001492.Text = DB001492
            txtDB001493.Text = DB001493
            txtDB001494.Text = DB001494
            txtDB001495.Text = DB001495
            txtDB001496.Text = DB001496
            txtDB001497.Text = DB001497
            txtDB001498.Text = DB001498
            txtDB001499.Text = DB001499
            txtDB001500.Text = DB001500
            txtDB001501.Text = DB001501
            ' The numbering jumps from 501 to 511, and later from 516 to 519.
            txtDB001511.Text = DB001511
            txtDB001512.Text = DB001512
            txtDB001513.Text = DB001513
            txtDB001514.Text = DB001514
            txtDB001515.Text = DB001515
            txtDB001516.Text = DB001516
            txtDB001519.Text = DB001519
            txtDB001520.Text = DB001520
            txtDB001521.Text = DB001521
            txtDB001522.Text = DB001522
            txtDB001523.Text = DB001523
            txtDB001524.Text = DB001524
            txtDB001525.Text = DB001525
            txtDB001526.Text = DB001526
            txtDB001531.Text = DB001531
            txtDB001532.Text = DB001532
            txtDB001533.Text = DB001533
            txtDB001534.Text = DB001534
            txtDB001535.Text = DB001535
            txtDB001536.Text = DB001536
            txtDB001537.Text = DB001537
            ' cmbDB001538 interrupts the 531 to 549 text run and is blanked on zero.
            If DB001538 = 0 Then
                cmbDB001538.Text = ""
            Else
                cmbDB001538.Text = DB001538
            End If
            txtDB001539.Text = DB001539
            txtDB001540.Text = DB001540
            txtDB001541.Text = DB001541
            txtDB001542.Text = DB001542
            txtDB001543.Text = DB001543
            txtDB001544.Text = DB001544
            txtDB001545.Text = DB001545
            txtDB001546.Text = DB001546
            txtDB001547.Text = DB001547
            txtDB001548.Text = DB001548
            txtDB001549.Text = DB001549

            txtDB001550.Text = DB001550
            txtDB001551.Text = DB001551
            txtDB001552.Text = DB001552
            If DB001553 = 0 Then
                cmbDB001553.Text = ""
            Else
                cmbDB001553.Text = DB001553
            End If
            txtDB001554.Text = DB001554
            If DB001555 = 0 Then
                cmbDB001555.Text = ""
            Else
                cmbDB001555.Text = DB001555
            End If
            txtDB001556.Text = DB001556
            txtDB001557.Text = DB001557
            txtDB001558.Text = DB001558
            txtDB001559.Text = DB001559
            txtDB001560.Text = DB001560
            txtDB001561.Text = DB001561
            txtDB001562.Text = DB001562
            txtDB001563.Text = DB001563
            ' chkDB001564 sits inside the 550 to 582 run. Everything else in that run is a text
            ' box, apart from the combos at 553, 555 and 571.
            chkDB001564.Checked = DB001564
            txtDB001565.Text = DB001565
            txtDB001566.Text = DB001566
            txtDB001567.Text = DB001567
            txtDB001568.Text = DB001568
            txtDB001569.Text = DB001569
            txtDB001570.Text = DB001570
            If DB001571 = 0 Then
                cmbDB001571.Text = ""
            Else
                cmbDB001571.Text = DB001571
            End If
            txtDB001572.Text = DB001572
            txtDB001573.Text = DB001573
            txtDB001574.Text = DB001574
            txtDB001575.Text = DB001575
            txtDB001576.Text = DB001576
            txtDB001577.Text = DB001577
            txtDB001578.Text = DB001578
            txtDB001579.Text = DB001579
            txtDB001580.Text = DB001580
            txtDB001581.Text = DB001581
            txtDB001582.Text = DB001582

            ' The run starting at 591 opens with a blank-on-zero combo, like the run starting at
            ' 614 below.
            If DB001591 = 0 Then
                cmbDB001591.Text = ""
            Else
                cmbDB001591.Text = DB001591
            End If
            txtDB001592.Text = DB001592
            txtDB001593.Text = DB001593
            txtDB001594.Text = DB001594
            txtDB001595.Text = DB001595
            txtDB001596.Text = DB001596
            txtDB001597.Text = DB001597
            txtDB001598.Text = DB001598
            txtDB001599.Text = DB001599
            txtDB001600.Text = DB001600
            txtDB001601.Text = DB001601
            txtDB001602.Text = DB001602

            txtDB001611.Text = DB001611
            txtDB001612.Text = DB001612
            txtDB001613.Text = DB001613

            If DB001614 = 0 Then
                cmbDB001614.Text = ""
            Else
                cmbDB001614.Text = DB001614
            End If
            txtDB001615.Text = DB001615
            txtDB001616.Text = DB001616
            txtDB001617.Text = DB001617
            txtDB001618.Text = DB001618
            txtDB001619.Text = DB001619
            txtDB001620.Text = DB001620

            ' Only 631 and 632 are loaded between 620 and 651.
            txtDB001631.Text = DB001631
            txtDB001632.Text = DB001632

            txtDB001651.Text = DB001651
            txtDB001652.Text = DB001652
            txtDB001653.Text = DB001653
            txtDB001654.Text = DB001654
            txtDB001655.Text = DB001655
            txtDB001656.Text = DB001656
            txtDB001657.Text = DB001657
            txtDB001658.Text = DB001658
            txtDB001659.Text = DB001659
            txtDB001660.Text = DB001660
            txtDB001661.Text = DB001661
            txtDB001662.Text = DB001662
            txtDB001663.Text = DB001663

            txtDB001671.Text = DB001671
            txtDB001672.Text = DB001672
            txtDB001673.Text = DB001673
            txtDB001674.Text = DB001674
            txtDB001675.Text = DB001675
            txtDB001676.Text = DB001676
            txtDB001681.Text = DB001681
            ' Two adjacent check boxes, 682 and 683, close the 671 to 683 group. Each is converted
            ' independently.
            chkDB001682.Checked = DB001682
            chkDB001683.Checked = DB001683

            ' Row 601 starts with a check box. Rows 602 to 609 below start with a combo at the
            ' same position.
            chkDB601001.Checked = DB601001
            txtDB601005.Text = DB601005
            ' The spin editor is set through Text rather than Value, so the stored field goes
            ' through the same implicit string conversion as the text boxes.
            udDB601006.Text = DB601006

            ' Rows 602 to 609 share one layout. Each has combo 001, text 005, ud 006, text A07,
            ' flag B07, check box 008 and ud 010. Row 601 differs: it has a check box at 001 and
            ' only 005 and 006 besides.
            cmbDB602001.EditValue = DB602001
            ' Fields 005, 006 and A07 of each row are copied without checks. Only B07 gets a
            ' dedicated test below.
            txtDB602005.Text = DB602005
            udDB602006.Text = DB602006
            txtDB602A07.Text = DB602A07

            ' Only the exact value "C" ticks the box; any other value, an empty one included,
            ' leaves it unticked. Both branches set the box, so a tick from a previously loaded
            ' record does not survive.
            If DB602B07 = "C" Then
                chkDB602B07.Checked = True
            Else
                chkDB602B07.Checked = False
            End If

            ' Field 008 is converted to Boolean directly, while B07 in the same row is ticked only
            ' by the letter test above.
            chkDB602008.Checked = DB602008
            ' udDB602010 is filled through Text, like udDB602006.
            udDB602010.Text = DB602010

            ' Row 603 repeats the row 602 layout field for field, including the "C" test on B07.
            cmbDB603001.EditValue = DB603001
            txtDB603005.Text = DB603005
            udDB603006.Text = DB603006
            txtDB603A07.Text = DB603A07

            If DB603B07 = "C" Then
                chkDB603B07.Checked = True
            Else
                chkDB603B07.Checked = False
            End If

            chkDB603008.Checked = DB603008
            udDB603010.Text = DB603010

            cmbDB604001.EditValue = DB604001
            txtDB604005.Text = DB604005
            udDB604006.Text = DB604006
            txtDB604A07.Text = DB604A07

            If DB604B07 = "C" Then
                chkDB604B07.Checked = True
            Else
                chkDB604B07.Checked = False
            End If

            chkDB604008.Checked = DB604008
            udDB604010.Text = DB604010

            ' Row 605 follows the same layout. Unlike the other rows, no blank line separates its
            ' B07 test from field 008.
            cmbDB605001.EditValue = DB605001
            txtDB605005.Text = DB605005
            udDB605006.Text = DB605006
            txtDB605A07.Text = DB605A07

            If DB605B07 = "C" Then
                chkDB605B07.Checked = True
            Else
                chkDB605B07.Checked = False
            End If
            chkDB605008.Checked = DB605008
            udDB605010.Text = DB605010

            cmbDB606001.EditValue = DB606001
            txtDB606005.Text = DB606005
            udDB606006.Text = DB606006
            txtDB606A07.Text = DB606A07

            If DB606B07 = "C" Then
                chkDB606B07.Checked = True
            Else
                chkDB606B07.Checked = False
            End If

            chkDB606008.Checked = DB606008
            udDB606010.Text = DB606010

            cmbDB607001.EditValue = DB607001
            txtDB607005.Text = DB607005
            udDB607006.Text = DB607006
            txtDB607A07.Text = DB607A07

            If DB607B07 = "C" Then
                chkDB607B07.Checked = True
            Else
                chkDB607B07.Checked = False
            End If

            chkDB607008.Checked = DB607008
            udDB607010.Text = DB607010

            cmbDB608001.EditValue = DB608001
            txtDB608005.Text = DB608005
            udDB608006.Text = DB608006
            txtDB608A07.Text = DB608A07

            If DB608B07 = "C" Then
                chkDB608B07.Checked = True
            Else
                chkDB608B07.Checked = False
            End If

            chkDB608008.Checked = DB608008
            udDB608010.Text = DB608010

            ' Row 609 is the last row in the series. After it the numbering returns to the 001
            ' block at 701.
            cmbDB609001.EditValue = DB609001
            txtDB609005.Text = DB609005
            udDB609006.Text = DB609006
            txtDB609A07.Text = DB609A07

            If DB609B07 = "C" Then
                chkDB609B07.Checked = True
            Else
                chkDB609B07.Checked = False
            End If

            chkDB609008.Checked = DB609008
            udDB609010.Text = DB609010


            ' Combos 702 and 703 follow each other, and each is blanked on zero independently: 0
            ' and 5 give one blank combo and one showing "5".
            txtDB001701.Text = DB001701
            If DB001702 = 0 Then
                cmbDB001702.Text = ""
            Else
                cmbDB001702.Text = DB001702
            End If
            If DB001703 = 0 Then
                cmbDB001703.Text = ""
            Else
                cmbDB001703.Text = DB001703
            End If
            txtDB001704.Text = DB001704
            txtDB001705.Text = DB001705
            ' chkDB001706 and chkDB001713 below are the only check boxes in the 701 to 713 run.
            chkDB001706.Checked = DB001706
            txtDB001707.Text = DB001707
            txtDB001708.Text = DB001708
            If DB001709 = 0 Then
                cmbDB001709.Text = ""
            Else
                cmbDB001709.Text = DB001709
            End If
            If DB001710 = 0 Then
                cmbDB001710.Text = ""
            Else
                cmbDB001710.Text = DB001710
            End If
            txtDB001711.Text = DB001711
            txtDB001712.Text = DB001712
            chkDB001713.Checked = DB001713
            ' After 713 the numbering jumps to 718, so fields 714 to 717 are not loaded.
            If DB001718 = 0 Then
                cmbDB001718.Text = ""
            Else
                cmbDB001718.Text = DB001718
            End If
            txtDB001719.Text = DB001719
            txtDB001720.Text = DB001720
            txtDB001721.Text = DB001721
            txtDB001722.Text = DB001722
            txtDB001723.Text = DB001723

            If DB001724 = 0 Then
                cmbDB001724.Text = ""
            Else
                cmbDB001724.Text = DB001724
            End If
            txtDB001725.Text = DB001725
            txtDB001726.Text = DB001726
            txtDB001727.Text = DB001727
            txtDB001728.Text = DB001728

            If DB001731 = 0 Then
                cmbDB001731.Text = ""
            Else
                cmbDB001731.Text = DB001731
            End If
            txtDB001732.Text = DB001732
            txtDB001733.Text = DB001733
            txtDB001734.Text = DB001734
            txtDB001735.Text = DB001735
            txtDB001736.Text = DB001736


            If DB001737 = 0 Then
                cmbDB001737.Text = ""
            Else
                cmbDB001737.Text = DB001737
            End If
            txtDB001738.Text = DB001738
            txtDB001739.Text = DB001739
            txtDB001740.Text = DB001740
            txtDB001741.Text = DB001741

            ' Combos and amounts pair up again, 751 with 752, 753 with 754 and 755 with 756, each
            ' combo blanked on zero on its own.
            If DB001751 = 0 Then
                cmbDB001751.Text = ""
            Else
                cmbDB001751.Text = DB001751
            End If
            txtDB001752.Text = DB001752

            If DB001753 = 0 Then
                cmbDB001753.Text = ""
            Else
                cmbDB001753.Text = DB001753
            End If
            txtDB001754.Text = DB001754


            If DB001755 = 0 Then
                cmbDB001755.Text = ""
            Else
                cmbDB001755.Text = DB001755
            End If
            txtDB001756.Text = DB001756

            txtDB001761.Text = DB001761
            txtDB001762.Text = DB001762
            txtDB001763.Text = DB001763
            txtDB001764.Text = DB001764
            txtDB001765.Text = DB001765
            txtDB001766.Text = DB001766
            txtDB001767.Text = DB001767

            txtDB001771.Text = DB001771
            txtDB001772.Text = DB001772
            txtDB001773.Text = DB001773
            txtDB001774.Text = DB001774
            txtDB001775.Text = DB001775
            txtDB001776.Text = DB001776

            txtDB001781.Text = DB001781
            txtDB001782.Text = DB001782
            txtDB001783.Text = DB001783
            txtDB001784.Text = DB001784
            txtDB001785.Text = DB001785
            txtDB001786.Text = DB001786
            txtDB001787.Text = DB001787
            txtDB001788.Text = DB001788
            txtDB001789.Text = DB001789
            ' chkDB001790 is the only check box in the 781 to 805 run.
            chkDB001790.Checked = DB001790
            txtDB001791.Text = DB001791
            txtDB001792.Text = DB001792
            txtDB001793.Text = DB001793
            txtDB001794.Text = DB001794
            txtDB001795.Text = DB001795
            txtDB001796.Text = DB001796
            txtDB001797.Text = DB001797
            txtDB001798.Text = DB001798
            txtDB001799.Text = DB001799
            txtDB001800.Text = DB001800
            txtDB001801.Text = DB001801
            txtDB001802.Text = DB001802
            txtDB001803.Text = DB001803
            txtDB001804.Text = DB001804
            ' Last DB assignment. The DC block below tests chkQuadroG again on its own.
            txtDB001805.Text = DB001805
        End If

        'DC==============================================================================================================================================

        If chkQuadroG.Checked = True Then

            ' Runs only when chkQuadroG is ticked. The month-flag strings decoded below are
            ' rewritten in their trimmed form while the boxes are filled.
            txtDC001001.Text = DC001001
            ' chkDC001002 and chkDC001003 take their stored values converted to Boolean, each
            ' independently of the other.
            chkDC001002.Checked = DC001002
            chkDC001003.Checked = DC001003
            txtDC001004.Text = DC001004
            txtDC001005.Text = DC001005
            txtDC001006.Text = DC001006
            ' When this assignment changes the box from unticked to ticked, its CheckedChanged
            ' handler runs at once, clears chkDC001008_1 to _12 and disables them. The decoding
            ' below then sets those boxes again from DC001008, so a "1" still shows as a tick on a
            ' disabled box. A change to unticked only re-enables them. If the value does not
            ' change, no event is raised and the enabled state is left as it was.
            chkDC001007.Checked = DC001007

            ' Slots 1 to 12 line up with the check box suffixes _1 to _12, and slot 0 is never
            ' used. The same array is reused for every later flag string. Each pass rewrites all
            ' twelve slots, so nothing carries over from the previous string.
            Dim appo(12) As String
            ' The flag string is trimmed in place, so the stored DC001008 itself loses its leading
            ' and trailing spaces. Trim of Nothing gives an empty string, and an empty string
            ' unticks all twelve boxes.
            DC001008 = Trim(DC001008)
            ' The loop runs exactly twelve times, and the slot index equals the character
            ' position. Example: "000000111111" fills slots 7 to 12 with "1" and slots 1 to 6 with
            ' "0".
            For i = 1 To 12
                ' Mid returns an empty string for a position past the end. A string shorter than
                ' twelve leaves its trailing slots empty, and characters after the twelfth are
                ' ignored. Example: "101" gives slot 1 = "1", slot 2 = "0", slot 3 = "1" and slots
                ' 4 to 12 = "".
                appo(i) = Mid(DC001008, i, 1)
            Next
            ' Only the character "1" ticks a box; "0", a space, an empty slot or any other
            ' character unticks it. Trim strips only the ends, so an inner space still takes a
            ' position: "1 1" ticks boxes 1 and 3 and leaves 2 clear. Both branches set the box,
            ' so a tick shown for a previous record never survives.
            If appo(1) = "1" Then
                ' Each of the twelve boxes has its own If. The box number matches the appo slot,
                ' so the first character drives _1 and the twelfth drives _12.
                chkDC001008_1.Checked = True
            Else
                chkDC001008_1.Checked = False
            End If
            If appo(2) = "1" Then
                chkDC001008_2.Checked = True
            Else
                chkDC001008_2.Checked = False
            End If
            If appo(3) = "1" Then
                chkDC001008_3.Checked = True
            Else
                chkDC001008_3.Checked = False
            End If
            If appo(4) = "1" Then
                chkDC001008_4.Checked = True
            Else
                chkDC001008_4.Checked = False
            End If
            If appo(5) = "1" Then
                chkDC001008_5.Checked = True
            Else
                chkDC001008_5.Checked = False
            End If
            If appo(6) = "1" Then
                chkDC001008_6.Checked = True
            Else
                chkDC001008_6.Checked = False
            End If
            If appo(7) = "1" Then
                chkDC001008_7.Checked = True
            Else
                chkDC001008_7.Checked = False
            End If
            If appo(8) = "1" Then
                chkDC001008_8.Checked = True
            Else
                chkDC001008_8.Checked = False
            End If
            If appo(9) = "1" Then
                chkDC001008_9.Checked = True
            Else
                chkDC001008_9.Checked = False
            End If
            If appo(10) = "1" Then
                chkDC001008_10.Checked = True
            Else
                chkDC001008_10.Checked = False
            End If
            If appo(11) = "1" Then
                chkDC001008_11.Checked = True
            Else
                chkDC001008_11.Checked = False
            End If
            If appo(12) = "1" Then
                chkDC001008_12.Checked = True
            Else
                chkDC001008_12.Checked = False
            End If


            ' Fields 009 to 012 are plain text boxes after the month flags.
            txtDC001009.Text = DC001009
            txtDC001010.Text = DC001010
            txtDC001011.Text = DC001011
            txtDC001012.Text = DC001012

            ' The A13 and B13 pair shares the number 13 and sits between 012 and 014.
            txtDC001A13.Text = DC001A13
            txtDC001B13.Text = DC001B13


            txtDC001014.Text = DC001014
            txtDC001015.Text = DC001015

            txtDC001016.Text = DC001016
            txtDC001017.Text = DC001017
            txtDC001018.Text = DC001018
            txtDC001019.Text = DC001019
            txtDC001020.Text = DC001020
            txtDC001021.Text = DC001021
            txtDC001022.Text = DC001022
            txtDC001023.Text = DC001023
            txtDC001024.Text = DC001024
            txtDC001025.Text = DC001025
            txtDC001026.Text = DC001026
            txtDC001027.Text = DC001027
            txtDC001028.Text = DC001028
            txtDC001029.Text = DC001029
            txtDC001030.Text = DC001030
            txtDC001031.Text = DC001031
            txtDC001032.Text = DC001032

            txtDC001033.Text = DC001033
            txtDC001034.Text = DC001034

            txtDC001035.Text = DC001035
            txtDC001036.Text = DC001036

            ' chkDC001037 is set before DC001038 is decoded. A change to ticked clears and
            ' disables the chkDC001038 boxes through its handler, and the decoding that follows
            ' ticks them again wherever the string holds "1".
            chkDC001037.Checked = DC001037


            ' Same twelve-position decoding as DC001008, this time into the chkDC001038_n boxes.
            ' The trim is again written back to the stored field.
            DC001038 = Trim(DC001038)

            ' A string of eleven ones, "11111111111", ticks boxes 1 to 11 and leaves box 12
            ' unticked, because slot 12 is empty.
            For i = 1 To 12
                appo(i) = Mid(DC001038, i, 1)
            Next
            ' The decision is the same as for DC001008: only "1" ticks a box.
            If appo(1) = "1" Then
                chkDC001038_1.Checked = True
            Else
                chkDC001038_1.Checked = False
            End If
            If appo(2) = "1" Then
                chkDC001038_2.Checked = True
            Else
                chkDC001038_2.Checked = False
            End If
            If appo(3) = "1" Then
                chkDC001038_3.Checked = True
            Else
                chkDC001038_3.Checked = False
            End If
            If appo(4) = "1" Then
                chkDC001038_4.Checked = True
            Else
                chkDC001038_4.Checked = False
            End If
            If appo(5) = "1" Then
                chkDC001038_5.Checked = True
            Else
                chkDC001038_5.Checked = False
            End If
            If appo(6) = "1" Then
                chkDC001038_6.Checked = True
            Else
                chkDC001038_6.Checked = False
            End If
            If appo(7) = "1" Then
                chkDC001038_7.Checked = True
            Else
                chkDC001038_7.Checked = False
            End If
            If appo(8) = "1" Then
                chkDC001038_8.Checked = True
            Else
                chkDC001038_8.Checked = False
            End If
            If appo(9) = "1" Then
                chkDC001038_9.Checked = True
            Else
                chkDC001038_9.Checked = False
            End If
            If appo(10) = "1" Then
                chkDC001038_10.Checked = True
            Else
                chkDC001038_10.Checked = False
            End If
            If appo(11) = "1" Then
                chkDC001038_11.Checked = True
            Else
                chkDC001038_11.Checked = False
            End If
            If appo(12) = "1" Then
                chkDC001038_12.Checked = True
            Else
                chkDC001038_12.Checked = False
            End If

            ' txtDC001039 is the only field between the 038 and 040 flag sets.
            txtDC001039.Text = DC001039

            ' Same twelve-position decoding into the chkDC001040_n boxes. The stored DC001040 is
            ' trimmed in place.
            DC001040 = Trim(DC001040)

            ' The appo slots still hold the DC001038 characters until this loop overwrites all
            ' twelve with DC001040.
            For i = 1 To 12
                appo(i) = Mid(DC001040, i, 1)
            Next
            If appo(1) = "1" Then
                chkDC001040_1.Checked = True
            Else
                chkDC001040_1.Checked = False
            End If
            If appo(2) = "1" Then
                chkDC001040_2.Checked = True
            Else
                chkDC001040_2.Checked = False
            End If
            If appo(3) = "1" Then
                chkDC001040_3.Checked = True
            Else
                chkDC001040_3.Checked = False
            End If
            If appo(4) = "1" Then
                chkDC001040_4.Checked = True
            Else
                chkDC001040_4.Checked = False
            End If
            If appo(5) = "1" Then
                chkDC001040_5.Checked = True
            Else
                chkDC001040_5.Checked = False
            End If
            If appo(6) = "1" Then
                chkDC001040_6.Checked = True
            Else
                chkDC001040_6.Checked = False
            End If
            If appo(7) = "1" Then
                chkDC001040_7.Checked = True
            Else
                chkDC001040_7.Checked = False
            End If
            If appo(8) = "1" Then
                chkDC001040_8.Checked = True
            Else
                chkDC001040_8.Checked = False
            End If
            If appo(9) = "1" Then
                chkDC001040_9.Checked = True
            Else
                chkDC001040_9.Checked = False
            End If
            If appo(10) = "1" Then
                chkDC001040_10.Checked = True
            Else
                chkDC001040_10.Checked = False
            End If
            If appo(11) = "1" Then
                chkDC001040_11.Checked = True
            Else
                chkDC001040_11.Checked = False
            End If
            If appo(12) = "1" Then
                chkDC001040_12.Checked = True
            Else
                chkDC001040_12.Checked = False
            End If

            txtDC001041.Text = DC001041
            txtDC001042.Text = DC001042
            txtDC001043.Text = DC001043

            ' Same twelve-position decoding into the chkDC001044_n boxes. The stored DC001044 is
            ' trimmed in place.
            DC001044 = Trim(DC001044)
            ' Same loop over the trimmed DC001044. A string such as "1" followed by eleven zeros
            ' ticks only box 1.
            For i = 1 To 12
                appo(i) = Mid(DC001044, i, 1)
            Next
            If appo(1) = "1" Then
                chkDC001044_1.Checked = True
            Else
                chkDC001044_1.Checked = False
            End If
            If appo(2) = "1" Then
                chkDC001044_2.Checked = True
            Else
                chkDC001044_2.Checked = False
            End If
            If appo(3) = "1" Then
                chkDC001044_3.Checked = True
            Else
                chkDC001044_3.Checked = False
            End If
            If appo(4) = "1" Then
                chkDC001044_4.Checked = True
            Else
                chkDC001044_4.Checked = False
            End If
            If appo(5) = "1" Then
                chkDC001044_5.Checked = True
            Else
                chkDC001044_5.Checked = False
            End If
            If appo(6) = "1" Then
                chkDC001044_6.Checked = True
            Else
                chkDC001044_6.Checked = False
            End If
            If appo(7) = "1" Then
                chkDC001044_7.Checked = True
            Else
                chkDC001044_7.Checked = False
            End If
            If appo(8) = "1" Then
                chkDC001044_8.Checked = True
            Else
                chkDC001044_8.Checked = False
            End If
            If appo(9) = "1" Then
                chkDC001044_9.Checked = True
            Else
                chkDC001044_9.Checked = False
            End If
            If appo(10) = "1" Then
                chkDC001044_10.Checked = True
            Else
                chkDC001044_10.Checked = False
            End If
            If appo(11) = "1" Then
                chkDC001044_11.Checked = True
            Else
                chkDC001044_11.Checked = False
            End If
            If appo(12) = "1" Then
                chkDC001044_12.Checked = True
            Else
                chkDC001044_12.Checked = False
            End If

            txtDC001045.Text = DC001045
            txtDC001046.Text = DC001046
            txtDC001047.Text = DC001047
            txtDC001048.Text = DC001048

            ' chkDC001049 is loaded before DC001050 is decoded. Through its CheckedChanged
            ' handler, a change to ticked first clears and disables the chkDC001050 boxes, and the
            ' decoding below then rewrites their ticks.
            chkDC001049.Checked = DC001049

            ' Same twelve-position decoding into the chkDC001050_n boxes. The stored DC001050 is
            ' trimmed in place.
            DC001050 = Trim(DC001050)
            For i = 1 To 12
                appo(i) = Mid(DC001050, i, 1)
            Next
            If appo(1) = "1" Then
                chkDC001050_1.Checked = True
            Else
                chkDC001050_1.Checked = False
            End If
            If appo(2) = "1" Then
                chkDC001050_2.Checked = True
            Else
                chkDC001050_2.Checked = False
            End If
            If appo(3) = "1" Then
                chkDC001050_3.Checked = True
            Else
                chkDC001050_3.Checked = False
            End If
            If appo(4) = "1" Then
                chkDC001050_4.Checked = True
            Else
                chkDC001050_4.Checked = False
            End If
            If appo(5) = "1" Then
                chkDC001050_5.Checked = True
            Else
                chkDC001050_5.Checked = False
            End If
            If appo(6) = "1" Then
                chkDC001050_6.Checked = True
            Else
                chkDC001050_6.Checked = False
            End If
            If appo(7) = "1" Then
                chkDC001050_7.Checked = True
            Else
                chkDC001050_7.Checked = False
            End If
            If appo(8) = "1" Then
                chkDC001050_8.Checked = True
            Else
                chkDC001050_8.Checked = False
            End If
            If appo(9) = "1" Then
                chkDC001050_9.Checked = True
            Else
                chkDC001050_9.Checked = False
            End If
            If appo(10) = "1" Then
                chkDC001050_10.Checked = True
            Else
                chkDC001050_10.Checked = False
            End If
            If appo(11) = "1" Then
                chkDC001050_11.Checked = True
            Else
                chkDC001050_11.Checked = False
            End If
            If appo(12) = "1" Then
                chkDC001050_12.Checked = True
            Else
                chkDC001050_12.Checked = False
            End If


            ' cmbDC001051 takes the stored value through EditValue directly, with no zero test, as
            ' do the DC combos at 063, 064, 074, 082 and 091.
            cmbDC001051.EditValue = DC001051

            txtDC001052.Text = DC001052
            txtDC001053.Text = DC001053
            txtDC001054.Text = DC001054
            txtDC001055.Text = DC001055
            txtDC001056.Text = DC001056
            txtDC001057.Text = DC001057
            txtDC001058.Text = DC001058
            txtDC001059.Text = DC001059
            txtDC001060.Text = DC001060
            ' chkDC001061 comes just before the DC001062 flag set. Like chkDC001071 before
            ' DC001072, it is converted to Boolean on its own.
            chkDC001061.Checked = DC001061

            ' Same twelve-position decoding into the chkDC001062_n boxes. The stored DC001062 is
            ' trimmed in place.
            DC001062 = Trim(DC001062)
            ' The twelve slots are reloaded from DC001062, replacing the DC001050 characters left
            ' in appo.
            For i = 1 To 12
                appo(i) = Mid(DC001062, i, 1)
            Next
            If appo(1) = "1" Then
                chkDC001062_1.Checked = True
            Else
                chkDC001062_1.Checked = False
            End If
            If appo(2) = "1" Then
                chkDC001062_2.Checked = True
            Else
                chkDC001062_2.Checked = False
            End If
            If appo(3) = "1" Then
                chkDC001062_3.Checked = True
            Else
                chkDC001062_3.Checked = False
            End If
            If appo(4) = "1" Then
                chkDC001062_4.Checked = True
            Else
                chkDC001062_4.Checked = False
            End If
            If appo(5) = "1" Then
                chkDC001062_5.Checked = True
            Else
                chkDC001062_5.Checked = False
            End If
            If appo(6) = "1" Then
                chkDC001062_6.Checked = True
            Else
                chkDC001062_6.Checked = False
            End If
            If appo(7) = "1" Then
                chkDC001062_7.Checked = True
            Else
                chkDC001062_7.Checked = False
            End If
            If appo(8) = "1" Then
                chkDC001062_8.Checked = True
            Else
                chkDC001062_8.Checked = False
            End If
            If appo(9) = "1" Then
                chkDC001062_9.Checked = True
            Else
                chkDC001062_9.Checked = False
            End If
            If appo(10) = "1" Then
                chkDC001062_10.Checked = True
            Else
                chkDC001062_10.Checked = False
            End If
            If appo(11) = "1" Then
                chkDC001062_11.Checked = True
            Else
                chkDC001062_11.Checked = False
            End If
            If appo(12) = "1" Then
                chkDC001062_12.Checked = True
            Else
                chkDC001062_12.Checked = False
            End If


            ' cmbDC001063 and cmbDC001064 are consecutive combos, each set straight through
            ' EditValue.
            cmbDC001063.EditValue = DC001063


            cmbDC001064.EditValue = DC001064

            txtDC001065.Text = DC001065
            txtDC001066.Text = DC001066
            txtDC001067.Text = DC001067
            txtDC001068.Text = DC001068
            txtDC001069.Text = DC001069
            txtDC001070.Text = DC001070
            chkDC001071.Checked = DC001071

            ' Same twelve-position decoding into the chkDC001072_n boxes. The stored DC001072 is
            ' trimmed in place.
            DC001072 = Trim(DC001072)
            ' DC001072 is the last flag string decoded. After this set, appo is not used again.
            For i = 1 To 12
                appo(i) = Mid(DC001072, i, 1)
            Next
            If appo(1) = "1" Then
                chkDC001072_1.Checked = True
            Else
                chkDC001072_1.Checked = False
            End If
            If appo(2) = "1" Then
                chkDC001072_2.Checked = True
            Else
                chkDC001072_2.Checked = False
            End If
            If appo(3) = "1" Then
                chkDC001072_3.Checked = True
            Else
                chkDC001072_3.Checked = False
            End If
            If appo(4) = "1" Then
                chkDC001072_4.Checked = True
            Else
                chkDC001072_4.Checked = False
            End If
            If appo(5) = "1" Then
                chkDC001072_5.Checked = True
            Else
                chkDC001072_5.Checked = False
            End If
            If appo(6) = "1" Then
                chkDC001072_6.Checked = True
            Else
                chkDC001072_6.Checked = False
            End If
            If appo(7) = "1" Then
                chkDC001072_7.Checked = True
            Else
                chkDC001072_7.Checked = False
            End If
            If appo(8) = "1" Then
                chkDC001072_8.Checked = True
            Else
                chkDC001072_8.Checked = False
            End If
            If appo(9) = "1" Then
                chkDC001072_9.Checked = True
            Else
                chkDC001072_9.Checked = False
            End If
            If appo(10) = "1" Then
                chkDC001072_10.Checked = True
            Else
                chkDC001072_10.Checked = False
            End If
            If appo(11) = "1" Then
                chkDC001072_11.Checked = True
            Else
                chkDC001072_11.Checked = False
            End If
            If appo(12) = "1" Then
                chkDC001072_12.Checked = True
            Else
                chkDC001072_12.Checked = False
            End If

            ' chkDC001073 follows the last flag set and is converted to Boolean directly.
            chkDC001073.Checked = DC001073

            cmbDC001074.EditValue = DC001074
            txtDC001075.Text = DC001075
            txtDC001076.Text = DC001076
            txtDC001077.Text = DC001077
            txtDC001078.Text = DC001078
            txtDC001079.Text = DC001079
            txtDC001080.Text = DC001080
            txtDC001081.Text = DC001081
            cmbDC001082.EditValue = DC001082
            txtDC001083.Text = DC001083
            txtDC001084.Text = DC001084
            txtDC001085.Text = DC001085
            txtDC001086.Text = DC001086
            chkDC001087.Checked = DC001087
            txtDC001088.Text = DC001088

            ' The numbering jumps from 088 to 091, so fields 089 and 090 are not loaded.
            cmbDC001091.EditValue = DC001091
            txtDC001092.Text = DC001092
            txtDC001093.Text = DC001093
            txtDC001094.Text = DC001094
            txtDC001095.Text = DC001095
            ' chkDC001096 is the last DC assignment. The DF block below tests chkQuadroG again.
            chkDC001096.Checked = DC001096

        End If

        'DF==============================================================================================================================================

        If chkQuadroG.Checked = True Then

            ' Runs only when chkQuadroG is ticked. The A and B fields, such as A20 and B20, are
            ' pairs that share one number and are always filled together.
            txtDF001801.Text = DF001801
            ' The DF fields are numbered from 801 upward. Most are text boxes, and the check boxes
            ' sit at 818, 854, 855, 889 and 895.
            txtDF001802.Text = DF001802
            txtDF001803.Text = DF001803
            txtDF001804.Text = DF001804
            txtDF001805.Text = DF001805
            txtDF001806.Text = DF001806
            txtDF001807.Text = DF001807
            txtDF001808.Text = DF001808
            txtDF001809.Text = DF001809
            txtDF001810.Text = DF001810
            txtDF001811.Text = DF001811
            txtDF001812.Text = DF001812
            txtDF001813.Text = DF001813
            txtDF001814.Text = DF001814
            txtDF001815.Text = DF001815
            txtDF001816.Text = DF001816
            txtDF001817.Text = DF001817
            ' chkDF001818 takes the stored value converted to Boolean.
            chkDF001818.Checked = DF001818

            txtDF001819.Text = DF001819

            ' Three A and B pairs in a row, 20, 21 and 22, replace the plain numbers 820 to 822.
            txtDF001A20.Text = DF001A20
            txtDF001B20.Text = DF001B20

            txtDF001A21.Text = DF001A21
            txtDF001B21.Text = DF001B21

            txtDF001A22.Text = DF001A22
            txtDF001B22.Text = DF001B22

            txtDF001823.Text = DF001823
            txtDF001824.Text = DF001824
            txtDF001825.Text = DF001825
            txtDF001826.Text = DF001826
            txtDF001827.Text = DF001827
            txtDF001828.Text = DF001828
            txtDF001829.Text = DF001829
            txtDF001830.Text = DF001830
            txtDF001831.Text = DF001831
            txtDF001832.Text = DF001832
            txtDF001833.Text = DF001833
            txtDF001834.Text = DF001834

            ' The pairs 35, 36 and 37 replace 835 to 837, following the same pattern as 20 to 22.
            txtDF001A35.Text = DF001A35
            txtDF001B35.Text = DF001B35

            txtDF001A36.Text = DF001A36
            txtDF001B36.Text = DF001B36

            txtDF001A37.Text = DF001A37
            txtDF001B37.Text = DF001B37

            txtDF001838.Text = DF001838
            txtDF001839.Text = DF001839
            txtDF001840.Text = DF001840
            txtDF001841.Text = DF001841
            txtDF001842.Text = DF001842
            txtDF001843.Text = DF001843
            txtDF001844.Text = DF001844
            txtDF001845.Text = DF001845
            txtDF001846.Text = DF001846
            txtDF001847.Text = DF001847
            txtDF001848.Text = DF001848
            txtDF001849.Text = DF001849
            txtDF001850.Text = DF001850
            txtDF001851.Text = DF001851
            txtDF001852.Text = DF001852
            txtDF001853.Text = DF001853

            ' Two adjacent check boxes, each converted independently.
            chkDF001854.Checked = DF001854
            chkDF001855.Checked = DF001855

            txtDF001856.Text = DF001856

            ' The pairs 57, 58 and 59 stand in place of 857 to 859.
            txtDF001A57.Text = DF001A57
            txtDF001B57.Text = DF001B57

            txtDF001A58.Text = DF001A58
            txtDF001B58.Text = DF001B58

            txtDF001A59.Text = DF001A59
            txtDF001B59.Text = DF001B59

            txtDF001860.Text = DF001860
            txtDF001861.Text = DF001861
            txtDF001862.Text = DF001862
            txtDF001863.Text = DF001863
            txtDF001864.Text = DF001864
            txtDF001865.Text = DF001865
            txtDF001866.Text = DF001866
            txtDF001867.Text = DF001867
            txtDF001868.Text = DF001868
            txtDF001869.Text = DF001869
            txtDF001870.Text = DF001870
            txtDF001871.Text = DF001871
            txtDF001872.Text = DF001872
            txtDF001873.Text = DF001873
            txtDF001874.Text = DF001874

            ' The pair 75 sits between 874 and 876, and the pair 83 between 882 and 884.
            txtDF001A75.Text = DF001A75
            txtDF001B75.Text = DF001B75

            txtDF001876.Text = DF001876
            txtDF001877.Text = DF001877
            txtDF001878.Text = DF001878
            txtDF001879.Text = DF001879
            txtDF001880.Text = DF001880
            txtDF001881.Text = DF001881
            txtDF001882.Text = DF001882
            txtDF001A83.Text = DF001A83
            txtDF001B83.Text = DF001B83

            txtDF001884.Text = DF001884
            txtDF001885.Text = DF001885
            txtDF001886.Text = DF001886
            txtDF001887.Text = DF001887
            txtDF001888.Text = DF001888

            ' chkDF001889 separates two text runs, 884 to 888 and 890 to 894.
            chkDF001889.Checked = DF001889

            txtDF001890.Text = DF001890
            txtDF001891.Text = DF001891
            txtDF001892.Text = DF001892
            txtDF001893.Text = DF001893
            txtDF001894.Text = DF001894

            chkDF001895.Checked = DF001895

            ' The pairs 96 and 97 come right after chkDF001895.
            txtDF001A96.Text = DF001A96
            txtDF001B96.Text = DF001B96

            txtDF001A97.Text = DF001A97
            txtDF001B97.Text = DF001B97

            txtDF001898.Text = DF001898

            txtDF001899.Text = DF001899

            txtDF001900.Text = DF001900
            txtDF001901.Text = DF001901
            txtDF001902.Text = DF001902
            txtDF001903.Text = DF001903
            txtDF001904.Text = DF001904
            txtDF001905.Text = DF001905
            txtDF001906.Text = DF001906
            txtDF001907.Text = DF001907
            txtDF001908.Text = DF001908
            txtDF001909.Text = DF001909
            txtDF001910.Text = DF001910
            txtDF001911.Text = DF001911
            txtDF001912.Text = DF001912
            txtDF001913.Text = DF001913
            txtDF001914.Text = DF001914
            txtDF001915.Text = DF001915
            txtDF001916.Text = DF001916
            txtDF001917.Text = DF001917
            ' After 917 the assignments jump to 920, so fields 918 and 919 are not loaded.
            txtDF001920.Text = DF001920
        End If

        ' DN, BONUS =====================================================================================================================================

        If chkQuadroG.Checked = True Then

            ' Runs only when chkQuadroG is ticked.
            txtDN001001.Text = DN001001
            ' The DN fields 001 to 056 are all text boxes, copied in numeric order with implicit
            ' conversion.
            txtDN001002.Text = DN001002
            txtDN001003.Text = DN001003
            txtDN001004.Text = DN001004
            txtDN001005.Text = DN001005
            txtDN001006.Text = DN001006
            txtDN001007.Text = DN001007
            txtDN001008.Text = DN001008
            txtDN001009.Text = DN001009
            txtDN001010.Text = DN001010
            txtDN001011.Text = DN001011
            txtDN001012.Text = DN001012
            txtDN001013.Text = DN001013
            txtDN001014.Text = DN001014
            txtDN001015.Text = DN001015
            txtDN001016.Text = DN001016
            txtDN001017.Text = DN001017
            txtDN001018.Text = DN001018
            txtDN001019.Text = DN001019
            txtDN001020.Text = DN001020
            txtDN001021.Text = DN001021
            txtDN001022.Text = DN001022
            txtDN001023.Text = DN001023
            txtDN001024.Text = DN001024
            txtDN001025.Text = DN001025
            txtDN001026.Text = DN001026
            txtDN001027.Text = DN001027
            txtDN001028.Text = DN001028
            txtDN001029.Text = DN001029
            txtDN001030.Text = DN001030
            txtDN001031.Text = DN001031
            txtDN001032.Text = DN001032
            txtDN001033.Text = DN001033
            txtDN001034.Text = DN001034
            txtDN001035.Text = DN001035
            txtDN001036.Text = DN001036
            txtDN001037.Text = DN001037

            ' The second DN run continues the numbering from 038 to 056 with no gaps.
            txtDN001038.Text = DN001038
            txtDN001039.Text = DN001039
            txtDN001040.Text = DN001040
            txtDN001041.Text = DN001041
            txtDN001042.Text = DN001042
            txtDN001043.Text = DN001043
            txtDN001044.Text = DN001044
            txtDN001045.Text = DN001045
            txtDN001046.Text = DN001046
            txtDN001047.Text = DN001047
            txtDN001048.Text = DN001048
            txtDN001049.Text = DN001049
            txtDN001050.Text = DN001050
            txtDN001051.Text = DN001051
            txtDN001052.Text = DN001052
            txtDN001053.Text = DN001053
            txtDN001054.Text = DN001054
            txtDN001055.Text = DN001055
            txtDN001056.Text = DN001056

            ' The notes field sits inside the DN block, so it is loaded only when chkQuadroG is
            ' ticked.
            txtANNOTAZIONI.Text = ANNOTAZIONI
        End If
        ' Keeps a normal run from falling through into the error handler below.
        Exit Sub

' Reached only through On Error GoTo. A normal run leaves through the Exit Sub above.
gest_Err:
        ' The cursor goes back to the default before the handler runs, so a cursor set for the
        ' duration of loading does not stay on screen if the fill stops here.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' The handler's answer decides what happens next. "N" ends the method here and leaves
        ' every control after the failing one unfilled; any other answer resumes just after the
        ' failing statement. "RiempiCampiGH" is the label the handler receives for this routine.
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCampiGH", False) <> "N" Then
            ' Execution restarts at the statement after the failing one, so only the control whose
            ' assignment failed misses its update.
            Resume Next
        End If

    End Sub

#End Region

End Class
