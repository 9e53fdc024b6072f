' Fills in the total boxes on frmKP by adding up, for each row, the eight age-band text boxes from
' 15to19 through 50Plus and writing the sum into that row's total box. All data flows from the
' form's own controls back into other controls on the same form, with no other state involved. No
' total box is used as an input to any other total, so the statements are independent of each
' other and their order does not matter. The routine can be rerun at any time: each call rebuilds
' every total from the current band values.
Imports MySql.Data.MySqlClient



Partial Module ModCalculation
    ''' <summary>
    ''' Rebuilds every row total from scratch, overwriting whatever the total boxes held before.
    ''' Because totals are never read back as inputs, calling it twice in a row yields the same
    ''' values, and a total cannot drift from its bands when a single band is edited, as long as
    ''' this sub runs after the edit.
    ''' </summary>
    Public Sub SumKVP()
        ' Every dot-prefixed name below resolves against frmKP, so each assignment reads and
        ' writes Text properties of controls on that one object.
        With frmKP

            ' Val turns each box's text into a Double and the plus signs add those Doubles, so the
            ' result is numeric addition and not string concatenation; dropping Val would make
            ' plus join the strings instead. Val reads only the leading numeric part and skips
            ' spaces, so blank or non-numeric boxes count as zero. For example, band boxes holding
            ' "3", "", "4x", "1 2" and four blanks give 3 + 0 + 4 + 12 = 19, and the Double 19 is
            ' written back as the text "19". Val always uses a period as the decimal separator,
            ' whatever the culture, so "2.5" adds 2.5.
            .KP_PREV_Known_FSW_FTotal.Text = Val(.KP_PREV_Known_FSW_F15to19.Text) + Val(.KP_PREV_Known_FSW_F20to24.Text) + Val(.KP_PREV_Known_FSW_F25to29.Text) + Val(.KP_PREV_Known_FSW_F30to34.Text) + Val(.KP_PREV_Known_FSW_F35to39.Text) + Val(.KP_PREV_Known_FSW_F40to44.Text) + Val(.KP_PREV_Known_FSW_F45to49.Text) + Val(.KP_PREV_Known_FSW_F50Plus.Text)
            ' Same pattern as the row above, with male bands feeding a male total; FSW rows have
            ' only a female total and MSM rows only a male one.
            .KP_PREV_Known_MSM_MTotal.Text = Val(.KP_PREV_Known_MSM_M15to19.Text) + Val(.KP_PREV_Known_MSM_M20to24.Text) + Val(.KP_PREV_Known_MSM_M25to29.Text) + Val(.KP_PREV_Known_MSM_M30to34.Text) + Val(.KP_PREV_Known_MSM_M35to39.Text) + Val(.KP_PREV_Known_MSM_M40to44.Text) + Val(.KP_PREV_Known_MSM_M45to49.Text) + Val(.KP_PREV_Known_MSM_M50Plus.Text)
            ' PWID rows come in both sexes, so they take two statements, a male total here and a
            ' female total on the next line, each drawn only from its own sex's bands.
            .KP_PREV_Known_PWID_MTotal.Text = Val(.KP_PREV_Known_PWID_M15to19.Text) + Val(.KP_PREV_Known_PWID_M20to24.Text) + Val(.KP_PREV_Known_PWID_M25to29.Text) + Val(.KP_PREV_Known_PWID_M30to34.Text) + Val(.KP_PREV_Known_PWID_M35to39.Text) + Val(.KP_PREV_Known_PWID_M40to44.Text) + Val(.KP_PREV_Known_PWID_M45to49.Text) + Val(.KP_PREV_Known_PWID_M50Plus.Text)
            .KP_PREV_Known_PWID_FTotal.Text = Val(.KP_PREV_Known_PWID_F15to19.Text) + Val(.KP_PREV_Known_PWID_F20to24.Text) + Val(.KP_PREV_Known_PWID_F25to29.Text) + Val(.KP_PREV_Known_PWID_F30to34.Text) + Val(.KP_PREV_Known_PWID_F35to39.Text) + Val(.KP_PREV_Known_PWID_F40to44.Text) + Val(.KP_PREV_Known_PWID_F45to49.Text) + Val(.KP_PREV_Known_PWID_F50Plus.Text)

            ' The KnewTest block repeats the four-row layout of the Known block (FSW female, MSM
            ' male, PWID male, PWID female), using the same eight age bands per row.
            .KP_PREV_KnewTest_FSW_FTotal.Text = Val(.KP_PREV_KnewTest_FSW_F15to19.Text) + Val(.KP_PREV_KnewTest_FSW_F20to24.Text) + Val(.KP_PREV_KnewTest_FSW_F25to29.Text) + Val(.KP_PREV_KnewTest_FSW_F30to34.Text) + Val(.KP_PREV_KnewTest_FSW_F35to39.Text) + Val(.KP_PREV_KnewTest_FSW_F40to44.Text) + Val(.KP_PREV_KnewTest_FSW_F45to49.Text) + Val(.KP_PREV_KnewTest_FSW_F50Plus.Text)
            .KP_PREV_KnewTest_MSM_MTotal.Text = Val(.KP_PREV_KnewTest_MSM_M15to19.Text) + Val(.KP_PREV_KnewTest_MSM_M20to24.Text) + Val(.KP_PREV_KnewTest_MSM_M25to29.Text) + Val(.KP_PREV_KnewTest_MSM_M30to34.Text) + Val(.KP_PREV_KnewTest_MSM_M35to39.Text) + Val(.KP_PREV_KnewTest_MSM_M40to44.Text) + Val(.KP_PREV_KnewTest_MSM_M45to49.Text) + Val(.KP_PREV_KnewTest_MSM_M50Plus.Text)
            .KP_PREV_KnewTest_PWID_MTotal.Text = Val(.KP_PREV_KnewTest_PWID_M15to19.Text) + Val(.KP_PREV_KnewTest_PWID_M20to24.Text) + Val(.KP_PREV_KnewTest_PWID_M25to29.Text) + Val(.KP_PREV_KnewTest_PWID_M30to34.Text) + Val(.KP_PREV_KnewTest_PWID_M35to39.Text) + Val(.KP_PREV_KnewTest_PWID_M40to44.Text) + Val(.KP_PREV_KnewTest_PWID_M45to49.Text) + Val(.KP_PREV_KnewTest_PWID_M50Plus.Text)
            .KP_PREV_KnewTest_PWID_FTotal.Text = Val(.KP_PREV_KnewTest_PWID_F15to19.Text) + Val(.KP_PREV_KnewTest_PWID_F20to24.Text) + Val(.KP_PREV_KnewTest_PWID_F25to29.Text) + Val(.KP_PREV_KnewTest_PWID_F30to34.Text) + Val(.KP_PREV_KnewTest_PWID_F35to39.Text) + Val(.KP_PREV_KnewTest_PWID_F40to44.Text) + Val(.KP_PREV_KnewTest_PWID_F45to49.Text) + Val(.KP_PREV_KnewTest_PWID_F50Plus.Text)

            ' The DeclineTest block follows the same four-row layout, and it is again summed only
            ' from its own bands, never from the Known or KnewTest totals.
            .KP_PREV_DeclineTest_FSW_FTotal.Text = Val(.KP_PREV_DeclineTest_FSW_F15to19.Text) + Val(.KP_PREV_DeclineTest_FSW_F20to24.Text) + Val(.KP_PREV_DeclineTest_FSW_F25to29.Text) + Val(.KP_PREV_DeclineTest_FSW_F30to34.Text) + Val(.KP_PREV_DeclineTest_FSW_F35to39.Text) + Val(.KP_PREV_DeclineTest_FSW_F40to44.Text) + Val(.KP_PREV_DeclineTest_FSW_F45to49.Text) + Val(.KP_PREV_DeclineTest_FSW_F50Plus.Text)
            .KP_PREV_DeclineTest_MSM_MTotal.Text = Val(.KP_PREV_DeclineTest_MSM_M15to19.Text) + Val(.KP_PREV_DeclineTest_MSM_M20to24.Text) + Val(.KP_PREV_DeclineTest_MSM_M25to29.Text) + Val(.KP_PREV_DeclineTest_MSM_M30to34.Text) + Val(.KP_PREV_DeclineTest_MSM_M35to39.Text) + Val(.KP_PREV_DeclineTest_MSM_M40to44.Text) + Val(.KP_PREV_DeclineTest_MSM_M45to49.Text) + Val(.KP_PREV_DeclineTest_MSM_M50Plus.Text)
            .KP_PREV_DeclineTest_PWID_MTotal.Text = Val(.KP_PREV_DeclineTest_PWID_M15to19.Text) + Val(.KP_PREV_DeclineTest_PWID_M20to24.Text) + Val(.KP_PREV_DeclineTest_PWID_M25to29.Text) + Val(.KP_PREV_DeclineTest_PWID_M30to34.Text) + Val(.KP_PREV_DeclineTest_PWID_M35to39.Text) + Val(.KP_PREV_DeclineTest_PWID_M40to44.Text) + Val(.KP_PREV_DeclineTest_PWID_M45to49.Text) + Val(.KP_PREV_DeclineTest_PWID_M50Plus.Text)
            .KP_PREV_DeclineTest_PWID_FTotal.Text = Val(.KP_PREV_DeclineTest_PWID_F15to19.Text) + Val(.KP_PREV_DeclineTest_PWID_F20to24.Text) + Val(.KP_PREV_DeclineTest_PWID_F25to29.Text) + Val(.KP_PREV_DeclineTest_PWID_F30to34.Text) + Val(.KP_PREV_DeclineTest_PWID_F35to39.Text) + Val(.KP_PREV_DeclineTest_PWID_F40to44.Text) + Val(.KP_PREV_DeclineTest_PWID_F45to49.Text) + Val(.KP_PREV_DeclineTest_PWID_F50Plus.Text)

            ' The PP rows have female bands only, so each PP row in this group and the next yields
            ' one female total.
            .PP_PREV_Known_FTotal.Text = Val(.PP_PREV_Known_F15to19.Text) + Val(.PP_PREV_Known_F20to24.Text) + Val(.PP_PREV_Known_F25to29.Text) + Val(.PP_PREV_Known_F30to34.Text) + Val(.PP_PREV_Known_F35to39.Text) + Val(.PP_PREV_Known_F40to44.Text) + Val(.PP_PREV_Known_F45to49.Text) + Val(.PP_PREV_Known_F50Plus.Text)
            .PP_PREV_KnewTest_FTotal.Text = Val(.PP_PREV_KnewTest_F15to19.Text) + Val(.PP_PREV_KnewTest_F20to24.Text) + Val(.PP_PREV_KnewTest_F25to29.Text) + Val(.PP_PREV_KnewTest_F30to34.Text) + Val(.PP_PREV_KnewTest_F35to39.Text) + Val(.PP_PREV_KnewTest_F40to44.Text) + Val(.PP_PREV_KnewTest_F45to49.Text) + Val(.PP_PREV_KnewTest_F50Plus.Text)
            .PP_PREV_DeclineTest_FTotal.Text = Val(.PP_PREV_DeclineTest_F15to19.Text) + Val(.PP_PREV_DeclineTest_F20to24.Text) + Val(.PP_PREV_DeclineTest_F25to29.Text) + Val(.PP_PREV_DeclineTest_F30to34.Text) + Val(.PP_PREV_DeclineTest_F35to39.Text) + Val(.PP_PREV_DeclineTest_F40to44.Text) + Val(.PP_PREV_DeclineTest_F45to49.Text) + Val(.PP_PREV_DeclineTest_F50Plus.Text)
            ' Its eight input boxes all carry the PP_PREV_TestNotRequired prefix, while the total
            ' it writes carries the KP_PREV_TestNotRequired prefix, so any rename has to keep both
            ' prefixes exactly as they appear here.
            .KP_PREV_TestNotRequired_FTotal.Text = Val(.PP_PREV_TestNotRequired_F15to19.Text) + Val(.PP_PREV_TestNotRequired_F20to24.Text) + Val(.PP_PREV_TestNotRequired_F25to29.Text) + Val(.PP_PREV_TestNotRequired_F30to34.Text) + Val(.PP_PREV_TestNotRequired_F35to39.Text) + Val(.PP_PREV_TestNotRequired_F40to44.Text) + Val(.PP_PREV_TestNotRequired_F45to49.Text) + Val(.PP_PREV_TestNotRequired_F50Plus.Text)

            ' This group sums one female total for each PP subgroup (sex workers, displaced
            ' persons, fishing community, military, mobile population, non-injecting drug users,
            ' other). None of these totals feeds the earlier PP rows.
            .PP_PREV_SexWorkers_FTotal.Text = Val(.PP_PREV_SexWorkers_F15to19.Text) + Val(.PP_PREV_SexWorkers_F20to24.Text) + Val(.PP_PREV_SexWorkers_F25to29.Text) + Val(.PP_PREV_SexWorkers_F30to34.Text) + Val(.PP_PREV_SexWorkers_F35to39.Text) + Val(.PP_PREV_SexWorkers_F40to44.Text) + Val(.PP_PREV_SexWorkers_F45to49.Text) + Val(.PP_PREV_SexWorkers_F50Plus.Text)
            .PP_PREV_DispPersons_FTotal.Text = Val(.PP_PREV_DispPersons_F15to19.Text) + Val(.PP_PREV_DispPersons_F20to24.Text) + Val(.PP_PREV_DispPersons_F25to29.Text) + Val(.PP_PREV_DispPersons_F30to34.Text) + Val(.PP_PREV_DispPersons_F35to39.Text) + Val(.PP_PREV_DispPersons_F40to44.Text) + Val(.PP_PREV_DispPersons_F45to49.Text) + Val(.PP_PREV_DispPersons_F50Plus.Text)
            .PP_PREV_FishComm_FTotal.Text = Val(.PP_PREV_FishComm_F15to19.Text) + Val(.PP_PREV_FishComm_F20to24.Text) + Val(.PP_PREV_FishComm_F25to29.Text) + Val(.PP_PREV_FishComm_F30to34.Text) + Val(.PP_PREV_FishComm_F35to39.Text) + Val(.PP_PREV_FishComm_F40to44.Text) + Val(.PP_PREV_FishComm_F45to49.Text) + Val(.PP_PREV_FishComm_F50Plus.Text)
            .PP_PREV_Military_FTotal.Text = Val(.PP_PREV_Military_F15to19.Text) + Val(.PP_PREV_Military_F20to24.Text) + Val(.PP_PREV_Military_F25to29.Text) + Val(.PP_PREV_Military_F30to34.Text) + Val(.PP_PREV_Military_F35to39.Text) + Val(.PP_PREV_Military_F40to44.Text) + Val(.PP_PREV_Military_F45to49.Text) + Val(.PP_PREV_Military_F50Plus.Text)
            ' The trailing underscore continues the statement onto the next line; the expression
            ' is still the same eight-term sum as on the other rows.
            .PP_PREV_MobilePop_FTotal.Text = Val(.PP_PREV_MobilePop_F15to19.Text) + Val(.PP_PREV_MobilePop_F20to24.Text) + Val(.PP_PREV_MobilePop_F25to29.Text) + Val(.PP_PREV_MobilePop_F30to34.Text) + Val(.PP_PREV_MobilePop_F35to39.Text) + Val(.PP_PREV_MobilePop_F40to44.Text) _
            + Val(.PP_PREV_MobilePop_F45to49.Text) + Val(.PP_PREV_MobilePop_F50Plus.Text)
            ' Like every row here, this total is simply reassigned, so a value typed into the
            ' total box by hand is lost the next time the sub runs.
            .PP_PREV_NonInjectDrugUsers_FTotal.Text = Val(.PP_PREV_NonInjectDrugUsers_F15to19.Text) + Val(.PP_PREV_NonInjectDrugUsers_F20to24.Text) + Val(.PP_PREV_NonInjectDrugUsers_F25to29.Text) + Val(.PP_PREV_NonInjectDrugUsers_F30to34.Text) + Val(.PP_PREV_NonInjectDrugUsers_F35to39.Text) + Val(.PP_PREV_NonInjectDrugUsers_F40to44.Text) + Val(.PP_PREV_NonInjectDrugUsers_F45to49.Text) + Val(.PP_PREV_NonInjectDrugUsers_F50Plus.Text)
            .PP_PREV_OtherPP_FTotal.Text = Val(.PP_PREV_OtherPP_F15to19.Text) + Val(.PP_PREV_OtherPP_F20to24.Text) + Val(.PP_PREV_OtherPP_F25to29.Text) + Val(.PP_PREV_OtherPP_F30to34.Text) + Val(.PP_PREV_OtherPP_F35to39.Text) + Val(.PP_PREV_OtherPP_F40to44.Text) + Val(.PP_PREV_OtherPP_F45to49.Text) + Val(.PP_PREV_OtherPP_F50Plus.Text)

            ' The TestPositive block keeps the four key-population rows and adds a fifth PP row
            ' with a female total, so it produces five totals in all.
            .KVP_TestPositive_FSW_FTotal.Text = Val(.KVP_TestPositive_FSW_F15to19.Text) + Val(.KVP_TestPositive_FSW_F20to24.Text) + Val(.KVP_TestPositive_FSW_F25to29.Text) + Val(.KVP_TestPositive_FSW_F30to34.Text) + Val(.KVP_TestPositive_FSW_F35to39.Text) + Val(.KVP_TestPositive_FSW_F40to44.Text) + Val(.KVP_TestPositive_FSW_F45to49.Text) + Val(.KVP_TestPositive_FSW_F50Plus.Text)
            .KVP_TestPositive_MSM_MTotal.Text = Val(.KVP_TestPositive_MSM_M15to19.Text) + Val(.KVP_TestPositive_MSM_M20to24.Text) + Val(.KVP_TestPositive_MSM_M25to29.Text) + Val(.KVP_TestPositive_MSM_M30to34.Text) + Val(.KVP_TestPositive_MSM_M35to39.Text) + Val(.KVP_TestPositive_MSM_M40to44.Text) + Val(.KVP_TestPositive_MSM_M45to49.Text) + Val(.KVP_TestPositive_MSM_M50Plus.Text)
            .KVP_TestPositive_PWID_MTotal.Text = Val(.KVP_TestPositive_PWID_M15to19.Text) + Val(.KVP_TestPositive_PWID_M20to24.Text) + Val(.KVP_TestPositive_PWID_M25to29.Text) + Val(.KVP_TestPositive_PWID_M30to34.Text) + Val(.KVP_TestPositive_PWID_M35to39.Text) + Val(.KVP_TestPositive_PWID_M40to44.Text) + Val(.KVP_TestPositive_PWID_M45to49.Text) + Val(.KVP_TestPositive_PWID_M50Plus.Text)
            .KVP_TestPositive_PWID_FTotal.Text = Val(.KVP_TestPositive_PWID_F15to19.Text) + Val(.KVP_TestPositive_PWID_F20to24.Text) + Val(.KVP_TestPositive_PWID_F25to29.Text) + Val(.KVP_TestPositive_PWID_F30to34.Text) + Val(.KVP_TestPositive_PWID_F35to39.Text) + Val(.KVP_TestPositive_PWID_F40to44.Text) + Val(.KVP_TestPositive_PWID_F45to49.Text) + Val(.KVP_TestPositive_PWID_F50Plus.Text)
            ' The PP row in this block reads only its own KVP_TestPositive_PP bands and does not
            ' draw on the PP_PREV subgroup totals computed above.
            .KVP_TestPositive_PP_FTotal.Text = Val(.KVP_TestPositive_PP_F15to19.Text) + Val(.KVP_TestPositive_PP_F20to24.Text) + Val(.KVP_TestPositive_PP_F25to29.Text) + Val(.KVP_TestPositive_PP_F30to34.Text) + Val(.KVP_TestPositive_PP_F35to39.Text) + Val(.KVP_TestPositive_PP_F40to44.Text) + Val(.KVP_TestPositive_PP_F45to49.Text) + Val(.KVP_TestPositive_PP_F50Plus.Text)

            ' The InitiatedART block repeats the same five-row layout as TestPositive. Each of its
            ' totals is computed independently, and none is checked against the matching
            ' TestPositive total.
            .KVP_InitiatedART_FSW_FTotal.Text = Val(.KVP_InitiatedART_FSW_F15to19.Text) + Val(.KVP_InitiatedART_FSW_F20to24.Text) + Val(.KVP_InitiatedART_FSW_F25to29.Text) + Val(.KVP_InitiatedART_FSW_F30to34.Text) + Val(.KVP_InitiatedART_FSW_F35to39.Text) + Val(.KVP_InitiatedART_FSW_F40to44.Text) + Val(.KVP_InitiatedART_FSW_F45to49.Text) + Val(.KVP_InitiatedART_FSW_F50Plus.Text)
            .KVP_InitiatedART_MSM_MTotal.Text = Val(.KVP_InitiatedART_MSM_M15to19.Text) + Val(.KVP_InitiatedART_MSM_M20to24.Text) + Val(.KVP_InitiatedART_MSM_M25to29.Text) + Val(.KVP_InitiatedART_MSM_M30to34.Text) + Val(.KVP_InitiatedART_MSM_M35to39.Text) + Val(.KVP_InitiatedART_MSM_M40to44.Text) + Val(.KVP_InitiatedART_MSM_M45to49.Text) + Val(.KVP_InitiatedART_MSM_M50Plus.Text)
            .KVP_InitiatedART_PWID_MTotal.Text = Val(.KVP_InitiatedART_PWID_M15to19.Text) + Val(.KVP_InitiatedART_PWID_M20to24.Text) + Val(.KVP_InitiatedART_PWID_M25to29.Text) + Val(.KVP_InitiatedART_PWID_M30to34.Text) + Val(.KVP_InitiatedART_PWID_M35to39.Text) + Val(.KVP_InitiatedART_PWID_M40to44.Text) + Val(.KVP_InitiatedART_PWID_M45to49.Text) + Val(.KVP_InitiatedART_PWID_M50Plus.Text)
            .KVP_InitiatedART_PWID_FTotal.Text = Val(.KVP_InitiatedART_PWID_F15to19.Text) + Val(.KVP_InitiatedART_PWID_F20to24.Text) + Val(.KVP_InitiatedART_PWID_F25to29.Text) + Val(.KVP_InitiatedART_PWID_F30to34.Text) + Val(.KVP_InitiatedART_PWID_F35to39.Text) + Val(.KVP_InitiatedART_PWID_F40to44.Text) + Val(.KVP_InitiatedART_PWID_F45to49.Text) + Val(.KVP_InitiatedART_PWID_F50Plus.Text)
            ' This is the last total assigned, and after it the sub returns with every total box
            ' on frmKP recomputed and nothing else on the form changed.
            .KVP_InitiatedART_PP_FTotal.Text = Val(.KVP_InitiatedART_PP_F15to19.Text) + Val(.KVP_InitiatedART_PP_F20to24.Text) + Val(.KVP_InitiatedART_PP_F25to29.Text) + Val(.KVP_InitiatedART_PP_F30to34.Text) + Val(.KVP_InitiatedART_PP_F35to39.Text) + Val(.KVP_InitiatedART_PP_F40to44.Text) + Val(.KVP_InitiatedART_PP_F45to49.Text) + Val(.KVP_InitiatedART_PP_F50Plus.Text)

        End With

    End Sub
End Module
