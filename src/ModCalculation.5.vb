' Recomputes the derived count boxes on frmKP for two sections, new PrEP initiations (the
' PrEP_NEW_ boxes) and counselling and testing (the PrEP_CT_ boxes), each split into eight age
' bands from 15to19 to 50Plus. SumPrEP reads every source TextBox with Val, adds the numbers and
' writes each sum back as text, so the form's controls are the only state it shares with the rest
' of the program. It first sets row totals per category and sex for both sections, from boxes it
' never writes itself. It then sets per-band sums that combine sexes or categories, and finally a
' grand total over each set of band boxes. Those grand totals re-read boxes written earlier in the
' same call, so the order of statements carries meaning and must be kept when editing.
Partial Module ModCalculation

    ''' <summary>
    ''' Takes no arguments and returns nothing: all inputs and outputs are TextBoxes on frmKP, so a
    ''' caller runs it after entries change and reads the results back from the form. Each input
    ''' goes through Val, which turns a blank box into 0 and skips spaces (" 1 2" gives 12). It
    ''' stops at the first other character ("5 cases" gives 5, "1,200" gives 1) and yields 0 for
    ''' text with no leading number. A negative entry such as "-3" lowers every total it feeds.
    ''' Every output box is overwritten on each call.
    ''' </summary>
    Public Sub SumPrEP()

        'Total
        frmKP.PrEP_NEW_MTotal.Text = Val(frmKP.PrEP_NEW_M15to19.Text) + Val(frmKP.PrEP_NEW_M20to24.Text) + Val(frmKP.PrEP_NEW_M25to29.Text) + Val(frmKP.PrEP_NEW_M30to34.Text) + Val(frmKP.PrEP_NEW_M35to39.Text) + Val(frmKP.PrEP_NEW_M40to44.Text) + Val(frmKP.PrEP_NEW_M45to49.Text) + Val(frmKP.PrEP_NEW_M50Plus.Text)

        ' Same pattern as the male total just above, for the female boxes: eight age bands added
        ' into one box. Example: F15to19 "2", F20to24 "" and F25to29 "4", with the rest blank,
        ' give FTotal "6". These row totals read only boxes this sub never writes, so their
        ' position in the sub does not affect their result.
        frmKP.PrEP_NEW_FTotal.Text = Val(frmKP.PrEP_NEW_F15to19.Text) + Val(frmKP.PrEP_NEW_F20to24.Text) + Val(frmKP.PrEP_NEW_F25to29.Text) + Val(frmKP.PrEP_NEW_F30to34.Text) + Val(frmKP.PrEP_NEW_F35to39.Text) + Val(frmKP.PrEP_NEW_F40to44.Text) + Val(frmKP.PrEP_NEW_F45to49.Text) + Val(frmKP.PrEP_NEW_F50Plus.Text)

        ' Row total for the pregnant category in the NEW section. It is summed on its own here,
        ' and the same inputs are paired with breastfeeding per band further down in the PregBFeed
        ' boxes.
        frmKP.PrEP_NEW_PregTotal.Text = Val(frmKP.PrEP_NEW_Preg15to19.Text) + Val(frmKP.PrEP_NEW_Preg20to24.Text) + Val(frmKP.PrEP_NEW_Preg25to29.Text) + Val(frmKP.PrEP_NEW_Preg30to34.Text) + Val(frmKP.PrEP_NEW_Preg35to39.Text) + Val(frmKP.PrEP_NEW_Preg40to44.Text) + Val(frmKP.PrEP_NEW_Preg45to49.Text) + Val(frmKP.PrEP_NEW_Preg50Plus.Text)

        ' Breastfeeding row total. Its band boxes are also one half of each NEW PregBFeed band
        ' sum, so changing a Bfeed entry moves both this box and the matching PregBFeed box.
        frmKP.PrEP_NEW_BfeedTotal.Text = Val(frmKP.PrEP_NEW_Bfeed15to19.Text) + Val(frmKP.PrEP_NEW_Bfeed20to24.Text) + Val(frmKP.PrEP_NEW_Bfeed25to29.Text) + Val(frmKP.PrEP_NEW_Bfeed30to34.Text) + Val(frmKP.PrEP_NEW_Bfeed35to39.Text) + Val(frmKP.PrEP_NEW_Bfeed40to44.Text) + Val(frmKP.PrEP_NEW_Bfeed45to49.Text) + Val(frmKP.PrEP_NEW_Bfeed50Plus.Text)

        ' Facility and community rows are kept per sex here. The later PrEPDistribution band boxes
        ' add all four of them (facility M and F, community M and F) for each age band.
        frmKP.PrEP_NEW_Facility_MTotal.Text = Val(frmKP.PrEP_NEW_Facility_M15to19.Text) + Val(frmKP.PrEP_NEW_Facility_M20to24.Text) + Val(frmKP.PrEP_NEW_Facility_M25to29.Text) + Val(frmKP.PrEP_NEW_Facility_M30to34.Text) + Val(frmKP.PrEP_NEW_Facility_M35to39.Text) + Val(frmKP.PrEP_NEW_Facility_M40to44.Text) + Val(frmKP.PrEP_NEW_Facility_M45to49.Text) + Val(frmKP.PrEP_NEW_Facility_M50Plus.Text)

        frmKP.PrEP_NEW_Facility_FTotal.Text = Val(frmKP.PrEP_NEW_Facility_F15to19.Text) + Val(frmKP.PrEP_NEW_Facility_F20to24.Text) + Val(frmKP.PrEP_NEW_Facility_F25to29.Text) + Val(frmKP.PrEP_NEW_Facility_F30to34.Text) + Val(frmKP.PrEP_NEW_Facility_F35to39.Text) + Val(frmKP.PrEP_NEW_Facility_F40to44.Text) + Val(frmKP.PrEP_NEW_Facility_F45to49.Text) + Val(frmKP.PrEP_NEW_Facility_F50Plus.Text)

        ' Community male row total, built like the facility rows. For whole-number entries, the
        ' four facility and community row totals together equal PrEP_NEW_PrEPDistribution_Total,
        ' since both sum the same 32 input boxes.
        frmKP.PrEP_NEW_Community_MTotal.Text = Val(frmKP.PrEP_NEW_Community_M15to19.Text) + Val(frmKP.PrEP_NEW_Community_M20to24.Text) + Val(frmKP.PrEP_NEW_Community_M25to29.Text) + Val(frmKP.PrEP_NEW_Community_M30to34.Text) + Val(frmKP.PrEP_NEW_Community_M35to39.Text) + Val(frmKP.PrEP_NEW_Community_M40to44.Text) + Val(frmKP.PrEP_NEW_Community_M45to49.Text) + Val(frmKP.PrEP_NEW_Community_M50Plus.Text)

        frmKP.PrEP_NEW_Community_FTotal.Text = Val(frmKP.PrEP_NEW_Community_F15to19.Text) + Val(frmKP.PrEP_NEW_Community_F20to24.Text) + Val(frmKP.PrEP_NEW_Community_F25to29.Text) + Val(frmKP.PrEP_NEW_Community_F30to34.Text) + Val(frmKP.PrEP_NEW_Community_F35to39.Text) + Val(frmKP.PrEP_NEW_Community_F40to44.Text) + Val(frmKP.PrEP_NEW_Community_F45to49.Text) + Val(frmKP.PrEP_NEW_Community_F50Plus.Text)

        ' Oral, injectable and other PrEP each have a male and a female row. These six rows are
        ' exactly the inputs that the PrEPType band boxes add later in this sub, one box of each
        ' per band.
        frmKP.PrEP_NEW_Oral_MTotal.Text = Val(frmKP.PrEP_NEW_Oral_M15to19.Text) + Val(frmKP.PrEP_NEW_Oral_M20to24.Text) + Val(frmKP.PrEP_NEW_Oral_M25to29.Text) + Val(frmKP.PrEP_NEW_Oral_M30to34.Text) + Val(frmKP.PrEP_NEW_Oral_M35to39.Text) + Val(frmKP.PrEP_NEW_Oral_M40to44.Text) + Val(frmKP.PrEP_NEW_Oral_M45to49.Text) + Val(frmKP.PrEP_NEW_Oral_M50Plus.Text)

        frmKP.PrEP_NEW_Oral_FTotal.Text = Val(frmKP.PrEP_NEW_Oral_F15to19.Text) + Val(frmKP.PrEP_NEW_Oral_F20to24.Text) + Val(frmKP.PrEP_NEW_Oral_F25to29.Text) + Val(frmKP.PrEP_NEW_Oral_F30to34.Text) + Val(frmKP.PrEP_NEW_Oral_F35to39.Text) + Val(frmKP.PrEP_NEW_Oral_F40to44.Text) + Val(frmKP.PrEP_NEW_Oral_F45to49.Text) + Val(frmKP.PrEP_NEW_Oral_F50Plus.Text)

        ' Injectable male row total. As with every row, an entry Val cannot read counts as 0
        ' rather than stopping the calculation, so a mistyped band drops out of the sum without
        ' any message.
        frmKP.PrEP_NEW_Injectable_MTotal.Text = Val(frmKP.PrEP_NEW_Injectable_M15to19.Text) + Val(frmKP.PrEP_NEW_Injectable_M20to24.Text) + Val(frmKP.PrEP_NEW_Injectable_M25to29.Text) + Val(frmKP.PrEP_NEW_Injectable_M30to34.Text) + Val(frmKP.PrEP_NEW_Injectable_M35to39.Text) + Val(frmKP.PrEP_NEW_Injectable_M40to44.Text) + Val(frmKP.PrEP_NEW_Injectable_M45to49.Text) + Val(frmKP.PrEP_NEW_Injectable_M50Plus.Text)

        frmKP.PrEP_NEW_Injectable_FTotal.Text = Val(frmKP.PrEP_NEW_Injectable_F15to19.Text) + Val(frmKP.PrEP_NEW_Injectable_F20to24.Text) + Val(frmKP.PrEP_NEW_Injectable_F25to29.Text) + Val(frmKP.PrEP_NEW_Injectable_F30to34.Text) + Val(frmKP.PrEP_NEW_Injectable_F35to39.Text) + Val(frmKP.PrEP_NEW_Injectable_F40to44.Text) + Val(frmKP.PrEP_NEW_Injectable_F45to49.Text) + Val(frmKP.PrEP_NEW_Injectable_F50Plus.Text)

        ' Other PrEP male row total. The matching female row follows it and is the last NEW row
        ' total before the CT rows begin.
        frmKP.PrEP_NEW_OtherPrEP_MTotal.Text = Val(frmKP.PrEP_NEW_OtherPrEP_M15to19.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M20to24.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M25to29.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M30to34.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M35to39.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M40to44.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M45to49.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M50Plus.Text)

        frmKP.PrEP_NEW_OtherPrEP_FTotal.Text = Val(frmKP.PrEP_NEW_OtherPrEP_F15to19.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F20to24.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F25to29.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F30to34.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F35to39.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F40to44.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F45to49.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F50Plus.Text)

        'Provision of Counselling & HIV Testing (CT)

        frmKP.PrEP_CT_MTotal.Text = Val(frmKP.PrEP_CT_M15to19.Text) + Val(frmKP.PrEP_CT_M20to24.Text) + Val(frmKP.PrEP_CT_M25to29.Text) + Val(frmKP.PrEP_CT_M30to34.Text) + Val(frmKP.PrEP_CT_M35to39.Text) + Val(frmKP.PrEP_CT_M40to44.Text) + Val(frmKP.PrEP_CT_M45to49.Text) + Val(frmKP.PrEP_CT_M50Plus.Text)

        ' CT rows repeat the NEW layout under the PrEP_CT_ prefix over the same eight bands. They
        ' cover male and female totals, then Positive, Negative and OtherTest result rows, Preg
        ' and Bfeed rows, facility and community rows, and oral, injectable and other PrEP rows.
        frmKP.PrEP_CT_FTotal.Text = Val(frmKP.PrEP_CT_F15to19.Text) + Val(frmKP.PrEP_CT_F20to24.Text) + Val(frmKP.PrEP_CT_F25to29.Text) + Val(frmKP.PrEP_CT_F30to34.Text) + Val(frmKP.PrEP_CT_F35to39.Text) + Val(frmKP.PrEP_CT_F40to44.Text) + Val(frmKP.PrEP_CT_F45to49.Text) + Val(frmKP.PrEP_CT_F50Plus.Text)

        ' Positive result row for males. Positive, Negative and OtherTest of both sexes are the
        ' six boxes that each PrEP_CT_TestResults band sum adds further down.
        frmKP.PrEP_CT_Positive_MTotal.Text = Val(frmKP.PrEP_CT_Positive_M15to19.Text) + Val(frmKP.PrEP_CT_Positive_M20to24.Text) + Val(frmKP.PrEP_CT_Positive_M25to29.Text) + Val(frmKP.PrEP_CT_Positive_M30to34.Text) + Val(frmKP.PrEP_CT_Positive_M35to39.Text) + Val(frmKP.PrEP_CT_Positive_M40to44.Text) + Val(frmKP.PrEP_CT_Positive_M45to49.Text) + Val(frmKP.PrEP_CT_Positive_M50Plus.Text)

        frmKP.PrEP_CT_Positive_FTotal.Text = Val(frmKP.PrEP_CT_Positive_F15to19.Text) + Val(frmKP.PrEP_CT_Positive_F20to24.Text) + Val(frmKP.PrEP_CT_Positive_F25to29.Text) + Val(frmKP.PrEP_CT_Positive_F30to34.Text) + Val(frmKP.PrEP_CT_Positive_F35to39.Text) + Val(frmKP.PrEP_CT_Positive_F40to44.Text) + Val(frmKP.PrEP_CT_Positive_F45to49.Text) + Val(frmKP.PrEP_CT_Positive_F50Plus.Text)

        ' Negative result row. Example: Negative_M30to34 "3" and Negative_M35to39 "2", with the
        ' other bands blank, give Negative_MTotal "5".
        frmKP.PrEP_CT_Negative_MTotal.Text = Val(frmKP.PrEP_CT_Negative_M15to19.Text) + Val(frmKP.PrEP_CT_Negative_M20to24.Text) + Val(frmKP.PrEP_CT_Negative_M25to29.Text) + Val(frmKP.PrEP_CT_Negative_M30to34.Text) + Val(frmKP.PrEP_CT_Negative_M35to39.Text) + Val(frmKP.PrEP_CT_Negative_M40to44.Text) + Val(frmKP.PrEP_CT_Negative_M45to49.Text) + Val(frmKP.PrEP_CT_Negative_M50Plus.Text)

        frmKP.PrEP_CT_Negative_FTotal.Text = Val(frmKP.PrEP_CT_Negative_F15to19.Text) + Val(frmKP.PrEP_CT_Negative_F20to24.Text) + Val(frmKP.PrEP_CT_Negative_F25to29.Text) + Val(frmKP.PrEP_CT_Negative_F30to34.Text) + Val(frmKP.PrEP_CT_Negative_F35to39.Text) + Val(frmKP.PrEP_CT_Negative_F40to44.Text) + Val(frmKP.PrEP_CT_Negative_F45to49.Text) + Val(frmKP.PrEP_CT_Negative_F50Plus.Text)

        ' OtherTest row total for males, the third result category alongside Positive and
        ' Negative.
        frmKP.PrEP_CT_OtherTest_MTotal.Text = Val(frmKP.PrEP_CT_OtherTest_M15to19.Text) + Val(frmKP.PrEP_CT_OtherTest_M20to24.Text) + Val(frmKP.PrEP_CT_OtherTest_M25to29.Text) + Val(frmKP.PrEP_CT_OtherTest_M30to34.Text) + Val(frmKP.PrEP_CT_OtherTest_M35to39.Text) + Val(frmKP.PrEP_CT_OtherTest_M40to44.Text) + Val(frmKP.PrEP_CT_OtherTest_M45to49.Text) + Val(frmKP.PrEP_CT_OtherTest_M50Plus.Text)

        frmKP.PrEP_CT_OtherTest_FTotal.Text = Val(frmKP.PrEP_CT_OtherTest_F15to19.Text) + Val(frmKP.PrEP_CT_OtherTest_F20to24.Text) + Val(frmKP.PrEP_CT_OtherTest_F25to29.Text) + Val(frmKP.PrEP_CT_OtherTest_F30to34.Text) + Val(frmKP.PrEP_CT_OtherTest_F35to39.Text) + Val(frmKP.PrEP_CT_OtherTest_F40to44.Text) + Val(frmKP.PrEP_CT_OtherTest_F45to49.Text) + Val(frmKP.PrEP_CT_OtherTest_F50Plus.Text)

        ' CT pregnant row total, summed independently of the CT PregBFeed band boxes that pair it
        ' with breastfeeding later on.
        frmKP.PrEP_CT_PregTotal.Text = Val(frmKP.PrEP_CT_Preg15to19.Text) + Val(frmKP.PrEP_CT_Preg20to24.Text) + Val(frmKP.PrEP_CT_Preg25to29.Text) + Val(frmKP.PrEP_CT_Preg30to34.Text) + Val(frmKP.PrEP_CT_Preg35to39.Text) + Val(frmKP.PrEP_CT_Preg40to44.Text) + Val(frmKP.PrEP_CT_Preg45to49.Text) + Val(frmKP.PrEP_CT_Preg50Plus.Text)

        frmKP.PrEP_CT_BfeedTotal.Text = Val(frmKP.PrEP_CT_Bfeed15to19.Text) + Val(frmKP.PrEP_CT_Bfeed20to24.Text) + Val(frmKP.PrEP_CT_Bfeed25to29.Text) + Val(frmKP.PrEP_CT_Bfeed30to34.Text) + Val(frmKP.PrEP_CT_Bfeed35to39.Text) + Val(frmKP.PrEP_CT_Bfeed40to44.Text) + Val(frmKP.PrEP_CT_Bfeed45to49.Text) + Val(frmKP.PrEP_CT_Bfeed50Plus.Text)

        ' CT facility rows keep the sexes apart. The CT PrEPDistribution band boxes later combine
        ' facility and community for both sexes.
        frmKP.PrEP_CT_Facility_MTotal.Text = Val(frmKP.PrEP_CT_Facility_M15to19.Text) + Val(frmKP.PrEP_CT_Facility_M20to24.Text) + Val(frmKP.PrEP_CT_Facility_M25to29.Text) + Val(frmKP.PrEP_CT_Facility_M30to34.Text) + Val(frmKP.PrEP_CT_Facility_M35to39.Text) + Val(frmKP.PrEP_CT_Facility_M40to44.Text) + Val(frmKP.PrEP_CT_Facility_M45to49.Text) + Val(frmKP.PrEP_CT_Facility_M50Plus.Text)

        frmKP.PrEP_CT_Facility_FTotal.Text = Val(frmKP.PrEP_CT_Facility_F15to19.Text) + Val(frmKP.PrEP_CT_Facility_F20to24.Text) + Val(frmKP.PrEP_CT_Facility_F25to29.Text) + Val(frmKP.PrEP_CT_Facility_F30to34.Text) + Val(frmKP.PrEP_CT_Facility_F35to39.Text) + Val(frmKP.PrEP_CT_Facility_F40to44.Text) + Val(frmKP.PrEP_CT_Facility_F45to49.Text) + Val(frmKP.PrEP_CT_Facility_F50Plus.Text)

        ' CT community rows, the other half of each CT distribution band sum.
        frmKP.PrEP_CT_Community_MTotal.Text = Val(frmKP.PrEP_CT_Community_M15to19.Text) + Val(frmKP.PrEP_CT_Community_M20to24.Text) + Val(frmKP.PrEP_CT_Community_M25to29.Text) + Val(frmKP.PrEP_CT_Community_M30to34.Text) + Val(frmKP.PrEP_CT_Community_M35to39.Text) + Val(frmKP.PrEP_CT_Community_M40to44.Text) + Val(frmKP.PrEP_CT_Community_M45to49.Text) + Val(frmKP.PrEP_CT_Community_M50Plus.Text)

        frmKP.PrEP_CT_Community_FTotal.Text = Val(frmKP.PrEP_CT_Community_F15to19.Text) + Val(frmKP.PrEP_CT_Community_F20to24.Text) + Val(frmKP.PrEP_CT_Community_F25to29.Text) + Val(frmKP.PrEP_CT_Community_F30to34.Text) + Val(frmKP.PrEP_CT_Community_F35to39.Text) + Val(frmKP.PrEP_CT_Community_F40to44.Text) + Val(frmKP.PrEP_CT_Community_F45to49.Text) + Val(frmKP.PrEP_CT_Community_F50Plus.Text)

        ' CT oral row total. With the injectable and other PrEP rows, it feeds the CT PrEPType
        ' band sums.
        frmKP.PrEP_CT_Oral_MTotal.Text = Val(frmKP.PrEP_CT_Oral_M15to19.Text) + Val(frmKP.PrEP_CT_Oral_M20to24.Text) + Val(frmKP.PrEP_CT_Oral_M25to29.Text) + Val(frmKP.PrEP_CT_Oral_M30to34.Text) + Val(frmKP.PrEP_CT_Oral_M35to39.Text) + Val(frmKP.PrEP_CT_Oral_M40to44.Text) + Val(frmKP.PrEP_CT_Oral_M45to49.Text) + Val(frmKP.PrEP_CT_Oral_M50Plus.Text)

        frmKP.PrEP_CT_Oral_FTotal.Text = Val(frmKP.PrEP_CT_Oral_F15to19.Text) + Val(frmKP.PrEP_CT_Oral_F20to24.Text) + Val(frmKP.PrEP_CT_Oral_F25to29.Text) + Val(frmKP.PrEP_CT_Oral_F30to34.Text) + Val(frmKP.PrEP_CT_Oral_F35to39.Text) + Val(frmKP.PrEP_CT_Oral_F40to44.Text) + Val(frmKP.PrEP_CT_Oral_F45to49.Text) + Val(frmKP.PrEP_CT_Oral_F50Plus.Text)

        frmKP.PrEP_CT_Injectable_MTotal.Text = Val(frmKP.PrEP_CT_Injectable_M15to19.Text) + Val(frmKP.PrEP_CT_Injectable_M20to24.Text) + Val(frmKP.PrEP_CT_Injectable_M25to29.Text) + Val(frmKP.PrEP_CT_Injectable_M30to34.Text) + Val(frmKP.PrEP_CT_Injectable_M35to39.Text) + Val(frmKP.PrEP_CT_Injectable_M40to44.Text) + Val(frmKP.PrEP_CT_Injectable_M45to49.Text) + Val(frmKP.PrEP_CT_Injectable_M50Plus.Text)

        frmKP.PrEP_CT_Injectable_FTotal.Text = Val(frmKP.PrEP_CT_Injectable_F15to19.Text) + Val(frmKP.PrEP_CT_Injectable_F20to24.Text) + Val(frmKP.PrEP_CT_Injectable_F25to29.Text) + Val(frmKP.PrEP_CT_Injectable_F30to34.Text) + Val(frmKP.PrEP_CT_Injectable_F35to39.Text) + Val(frmKP.PrEP_CT_Injectable_F40to44.Text) + Val(frmKP.PrEP_CT_Injectable_F45to49.Text) + Val(frmKP.PrEP_CT_Injectable_F50Plus.Text)

        ' Last of the CT row totals. Everything below combines categories per age band and then
        ' totals those band boxes, and that is where statement order starts to matter.
        frmKP.PrEP_CT_OtherPrEP_MTotal.Text = Val(frmKP.PrEP_CT_OtherPrEP_M15to19.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M20to24.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M25to29.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M30to34.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M35to39.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M40to44.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M45to49.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M50Plus.Text)

        frmKP.PrEP_CT_OtherPrEP_FTotal.Text = Val(frmKP.PrEP_CT_OtherPrEP_F15to19.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F20to24.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F25to29.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F30to34.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F35to39.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F40to44.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F45to49.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F50Plus.Text)


        'PrEP Initiated

        frmKP.PrEP_NEW_15to19.Text = Val(frmKP.PrEP_NEW_M15to19.Text) + Val(frmKP.PrEP_NEW_F15to19.Text)

        ' Each combined band box is male plus female for one age band; for example, M20to24 "5"
        ' and a blank F20to24 give "5". These boxes are outputs that the total below reads back,
        ' so they must be written before it runs.
        frmKP.PrEP_NEW_20to24.Text = Val(frmKP.PrEP_NEW_M20to24.Text) + Val(frmKP.PrEP_NEW_F20to24.Text)

        frmKP.PrEP_NEW_25to29.Text = Val(frmKP.PrEP_NEW_M25to29.Text) + Val(frmKP.PrEP_NEW_F25to29.Text)

        frmKP.PrEP_NEW_30to34.Text = Val(frmKP.PrEP_NEW_M30to34.Text) + Val(frmKP.PrEP_NEW_F30to34.Text)

        frmKP.PrEP_NEW_35to39.Text = Val(frmKP.PrEP_NEW_M35to39.Text) + Val(frmKP.PrEP_NEW_F35to39.Text)

        frmKP.PrEP_NEW_40to44.Text = Val(frmKP.PrEP_NEW_M40to44.Text) + Val(frmKP.PrEP_NEW_F40to44.Text)

        frmKP.PrEP_NEW_45to49.Text = Val(frmKP.PrEP_NEW_M45to49.Text) + Val(frmKP.PrEP_NEW_F45to49.Text)

        frmKP.PrEP_NEW_50Plus.Text = Val(frmKP.PrEP_NEW_M50Plus.Text) + Val(frmKP.PrEP_NEW_F50Plus.Text)

        ' Adds the eight combined band boxes written just above, not the raw inputs. If moved
        ' above them, it would sum whatever those boxes held from the previous call. For
        ' whole-number entries it equals PrEP_NEW_MTotal plus PrEP_NEW_FTotal, since both cover
        ' the same sixteen inputs. The values make a round trip through text, which is exact for
        ' whole numbers. A fractional sum, however, is written in the current culture's format,
        ' and Val reads only a period as the decimal point.
        frmKP.PrEP_NEW_Total.Text = Val(frmKP.PrEP_NEW_15to19.Text) + Val(frmKP.PrEP_NEW_20to24.Text) + Val(frmKP.PrEP_NEW_25to29.Text) + Val(frmKP.PrEP_NEW_30to34.Text) + Val(frmKP.PrEP_NEW_35to39.Text) + Val(frmKP.PrEP_NEW_40to44.Text) + Val(frmKP.PrEP_NEW_45to49.Text) + Val(frmKP.PrEP_NEW_50Plus.Text)

        ' Pregnant plus breastfeeding for one band. Example: Preg15to19 "1" and Bfeed15to19 "2"
        ' give PregBFeed_15to19 "3".
        frmKP.PrEP_NEW_PregBFeed_15to19.Text = Val(frmKP.PrEP_NEW_Preg15to19.Text) + Val(frmKP.PrEP_NEW_Bfeed15to19.Text)

        frmKP.PrEP_NEW_PregBFeed_20to24.Text = Val(frmKP.PrEP_NEW_Preg20to24.Text) + Val(frmKP.PrEP_NEW_Bfeed20to24.Text)

        frmKP.PrEP_NEW_PregBFeed_25to29.Text = Val(frmKP.PrEP_NEW_Preg25to29.Text) + Val(frmKP.PrEP_NEW_Bfeed25to29.Text)

        frmKP.PrEP_NEW_PregBFeed_30to34.Text = Val(frmKP.PrEP_NEW_Preg30to34.Text) + Val(frmKP.PrEP_NEW_Bfeed30to34.Text)

        frmKP.PrEP_NEW_PregBFeed_35to39.Text = Val(frmKP.PrEP_NEW_Preg35to39.Text) + Val(frmKP.PrEP_NEW_Bfeed35to39.Text)

        frmKP.PrEP_NEW_PregBFeed_40to44.Text = Val(frmKP.PrEP_NEW_Preg40to44.Text) + Val(frmKP.PrEP_NEW_Bfeed40to44.Text)

        frmKP.PrEP_NEW_PregBFeed_45to49.Text = Val(frmKP.PrEP_NEW_Preg45to49.Text) + Val(frmKP.PrEP_NEW_Bfeed45to49.Text)

        frmKP.PrEP_NEW_PregBFeed_50Plus.Text = Val(frmKP.PrEP_NEW_Preg50Plus.Text) + Val(frmKP.PrEP_NEW_Bfeed50Plus.Text)

        ' Totals the eight PregBFeed band boxes set just above, so it must follow them. For whole
        ' numbers it matches PregTotal plus BfeedTotal.
        frmKP.PrEP_NEW_PregBFeed_Total.Text = Val(frmKP.PrEP_NEW_PregBFeed_15to19.Text) + Val(frmKP.PrEP_NEW_PregBFeed_20to24.Text) + Val(frmKP.PrEP_NEW_PregBFeed_25to29.Text) + Val(frmKP.PrEP_NEW_PregBFeed_30to34.Text) + Val(frmKP.PrEP_NEW_PregBFeed_35to39.Text) + Val(frmKP.PrEP_NEW_PregBFeed_40to44.Text) + Val(frmKP.PrEP_NEW_PregBFeed_45to49.Text) + Val(frmKP.PrEP_NEW_PregBFeed_50Plus.Text)

        ' Distribution per band adds four inputs: facility and community, each for both sexes.
        ' Example: Facility_M15to19 "2", Facility_F15to19 "1", Community_M15to19 "0" and a blank
        ' Community_F15to19 give "3".
        frmKP.PrEP_NEW_PrEPDistribution_15to19.Text = Val(frmKP.PrEP_NEW_Facility_M15to19.Text) + Val(frmKP.PrEP_NEW_Facility_F15to19.Text) + Val(frmKP.PrEP_NEW_Community_M15to19.Text) + Val(frmKP.PrEP_NEW_Community_F15to19.Text)

        frmKP.PrEP_NEW_PrEPDistribution_20to24.Text = Val(frmKP.PrEP_NEW_Facility_M20to24.Text) + Val(frmKP.PrEP_NEW_Facility_F20to24.Text) + Val(frmKP.PrEP_NEW_Community_M20to24.Text) + Val(frmKP.PrEP_NEW_Community_F20to24.Text)

        frmKP.PrEP_NEW_PrEPDistribution_25to29.Text = Val(frmKP.PrEP_NEW_Facility_M25to29.Text) + Val(frmKP.PrEP_NEW_Facility_F25to29.Text) + Val(frmKP.PrEP_NEW_Community_M25to29.Text) + Val(frmKP.PrEP_NEW_Community_F25to29.Text)

        frmKP.PrEP_NEW_PrEPDistribution_30to34.Text = Val(frmKP.PrEP_NEW_Facility_M30to34.Text) + Val(frmKP.PrEP_NEW_Facility_F30to34.Text) + Val(frmKP.PrEP_NEW_Community_M30to34.Text) + Val(frmKP.PrEP_NEW_Community_F30to34.Text)

        frmKP.PrEP_NEW_PrEPDistribution_35to39.Text = Val(frmKP.PrEP_NEW_Facility_M35to39.Text) + Val(frmKP.PrEP_NEW_Facility_F35to39.Text) + Val(frmKP.PrEP_NEW_Community_M35to39.Text) + Val(frmKP.PrEP_NEW_Community_F35to39.Text)

        frmKP.PrEP_NEW_PrEPDistribution_40to44.Text = Val(frmKP.PrEP_NEW_Facility_M40to44.Text) + Val(frmKP.PrEP_NEW_Facility_F40to44.Text) + Val(frmKP.PrEP_NEW_Community_M40to44.Text) + Val(frmKP.PrEP_NEW_Community_F40to44.Text)

        frmKP.PrEP_NEW_PrEPDistribution_45to49.Text = Val(frmKP.PrEP_NEW_Facility_M45to49.Text) + Val(frmKP.PrEP_NEW_Facility_F45to49.Text) + Val(frmKP.PrEP_NEW_Community_M45to49.Text) + Val(frmKP.PrEP_NEW_Community_F45to49.Text)

        frmKP.PrEP_NEW_PrEPDistribution_50Plus.Text = Val(frmKP.PrEP_NEW_Facility_M50Plus.Text) + Val(frmKP.PrEP_NEW_Facility_F50Plus.Text) + Val(frmKP.PrEP_NEW_Community_M50Plus.Text) + Val(frmKP.PrEP_NEW_Community_F50Plus.Text)

        ' Reads the eight distribution band boxes above, so it depends on them being current. For
        ' whole-number entries it equals the sum of the four facility and community row totals.
        frmKP.PrEP_NEW_PrEPDistribution_Total.Text = Val(frmKP.PrEP_NEW_PrEPDistribution_15to19.Text) + Val(frmKP.PrEP_NEW_PrEPDistribution_20to24.Text) + Val(frmKP.PrEP_NEW_PrEPDistribution_25to29.Text) + Val(frmKP.PrEP_NEW_PrEPDistribution_30to34.Text) + Val(frmKP.PrEP_NEW_PrEPDistribution_35to39.Text) + Val(frmKP.PrEP_NEW_PrEPDistribution_40to44.Text) + Val(frmKP.PrEP_NEW_PrEPDistribution_45to49.Text) + Val(frmKP.PrEP_NEW_PrEPDistribution_50Plus.Text)

        ' PrEP type per band adds six inputs: oral, injectable and other PrEP for both sexes.
        ' Example: Oral M "1", Oral F "0", Injectable M "2", Injectable F "1" and both OtherPrEP
        ' boxes blank give "4".
        frmKP.PrEP_NEW_PrEPType_15to19.Text = Val(frmKP.PrEP_NEW_Oral_M15to19.Text) + Val(frmKP.PrEP_NEW_Oral_F15to19.Text) + Val(frmKP.PrEP_NEW_Injectable_M15to19.Text) + Val(frmKP.PrEP_NEW_Injectable_F15to19.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M15to19.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F15to19.Text)

        frmKP.PrEP_NEW_PrEPType_15to19.Text = Val(frmKP.PrEP_NEW_Oral_M15to19.Text) + Val(frmKP.PrEP_NEW_Oral_F15to19.Text) + Val(frmKP.PrEP_NEW_Injectable_M15to19.Text) + Val(frmKP.PrEP_NEW_Injectable_F15to19.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M15to19.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F15to19.Text)

        frmKP.PrEP_NEW_PrEPType_20to24.Text = Val(frmKP.PrEP_NEW_Oral_M20to24.Text) + Val(frmKP.PrEP_NEW_Oral_F20to24.Text) + Val(frmKP.PrEP_NEW_Injectable_M20to24.Text) + Val(frmKP.PrEP_NEW_Injectable_F20to24.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M20to24.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F20to24.Text)

        frmKP.PrEP_NEW_PrEPType_25to29.Text = Val(frmKP.PrEP_NEW_Oral_M25to29.Text) + Val(frmKP.PrEP_NEW_Oral_F25to29.Text) + Val(frmKP.PrEP_NEW_Injectable_M25to29.Text) + Val(frmKP.PrEP_NEW_Injectable_F25to29.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M25to29.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F25to29.Text)

        frmKP.PrEP_NEW_PrEPType_30to34.Text = Val(frmKP.PrEP_NEW_Oral_M30to34.Text) + Val(frmKP.PrEP_NEW_Oral_F30to34.Text) + Val(frmKP.PrEP_NEW_Injectable_M30to34.Text) + Val(frmKP.PrEP_NEW_Injectable_F30to34.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M30to34.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F30to34.Text)

        frmKP.PrEP_NEW_PrEPType_35to39.Text = Val(frmKP.PrEP_NEW_Oral_M35to39.Text) + Val(frmKP.PrEP_NEW_Oral_F35to39.Text) + Val(frmKP.PrEP_NEW_Injectable_M35to39.Text) + Val(frmKP.PrEP_NEW_Injectable_F35to39.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M35to39.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F35to39.Text)

        frmKP.PrEP_NEW_PrEPType_40to44.Text = Val(frmKP.PrEP_NEW_Oral_M40to44.Text) + Val(frmKP.PrEP_NEW_Oral_F40to44.Text) + Val(frmKP.PrEP_NEW_Injectable_M40to44.Text) + Val(frmKP.PrEP_NEW_Injectable_F40to44.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M40to44.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F40to44.Text)

        frmKP.PrEP_NEW_PrEPType_45to49.Text = Val(frmKP.PrEP_NEW_Oral_M45to49.Text) + Val(frmKP.PrEP_NEW_Oral_F45to49.Text) + Val(frmKP.PrEP_NEW_Injectable_M45to49.Text) + Val(frmKP.PrEP_NEW_Injectable_F45to49.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M45to49.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F45to49.Text)

        ' The open-ended 50Plus band is summed exactly like the bounded bands and is the eighth
        ' term of every band total.
        frmKP.PrEP_NEW_PrEPType_50Plus.Text = Val(frmKP.PrEP_NEW_Oral_M50Plus.Text) + Val(frmKP.PrEP_NEW_Oral_F50Plus.Text) + Val(frmKP.PrEP_NEW_Injectable_M50Plus.Text) + Val(frmKP.PrEP_NEW_Injectable_F50Plus.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_M50Plus.Text) + Val(frmKP.PrEP_NEW_OtherPrEP_F50Plus.Text)

        ' Total across the eight PrEP-type band boxes computed above. It follows them for the same
        ' reason as the other band totals.
        frmKP.PrEP_NEW_PrEPType_Total.Text = Val(frmKP.PrEP_NEW_PrEPType_15to19.Text) + Val(frmKP.PrEP_NEW_PrEPType_20to24.Text) + Val(frmKP.PrEP_NEW_PrEPType_25to29.Text) + Val(frmKP.PrEP_NEW_PrEPType_30to34.Text) + Val(frmKP.PrEP_NEW_PrEPType_35to39.Text) + Val(frmKP.PrEP_NEW_PrEPType_40to44.Text) + Val(frmKP.PrEP_NEW_PrEPType_45to49.Text) + Val(frmKP.PrEP_NEW_PrEPType_50Plus.Text)


        'Provision of CT Results

        frmKP.PrEP_CT_15to19.Text = Val(frmKP.PrEP_CT_M15to19.Text) + Val(frmKP.PrEP_CT_F15to19.Text)

        ' CT combined bands mirror the NEW ones: male plus female per band, written before
        ' PrEP_CT_Total reads them.
        frmKP.PrEP_CT_20to24.Text = Val(frmKP.PrEP_CT_M20to24.Text) + Val(frmKP.PrEP_CT_F20to24.Text)

        frmKP.PrEP_CT_25to29.Text = Val(frmKP.PrEP_CT_M25to29.Text) + Val(frmKP.PrEP_CT_F25to29.Text)

        frmKP.PrEP_CT_30to34.Text = Val(frmKP.PrEP_CT_M30to34.Text) + Val(frmKP.PrEP_CT_F30to34.Text)

        frmKP.PrEP_CT_35to39.Text = Val(frmKP.PrEP_CT_M35to39.Text) + Val(frmKP.PrEP_CT_F35to39.Text)

        frmKP.PrEP_CT_40to44.Text = Val(frmKP.PrEP_CT_M40to44.Text) + Val(frmKP.PrEP_CT_F40to44.Text)

        frmKP.PrEP_CT_45to49.Text = Val(frmKP.PrEP_CT_M45to49.Text) + Val(frmKP.PrEP_CT_F45to49.Text)

        frmKP.PrEP_CT_50Plus.Text = Val(frmKP.PrEP_CT_M50Plus.Text) + Val(frmKP.PrEP_CT_F50Plus.Text)

        ' Sums the eight CT combined band boxes, so it must follow their assignments. For
        ' whole-number entries it equals PrEP_CT_MTotal plus PrEP_CT_FTotal.
        frmKP.PrEP_CT_Total.Text = Val(frmKP.PrEP_CT_15to19.Text) + Val(frmKP.PrEP_CT_20to24.Text) + Val(frmKP.PrEP_CT_25to29.Text) + Val(frmKP.PrEP_CT_30to34.Text) + Val(frmKP.PrEP_CT_35to39.Text) + Val(frmKP.PrEP_CT_40to44.Text) + Val(frmKP.PrEP_CT_45to49.Text) + Val(frmKP.PrEP_CT_50Plus.Text)

        ' Test results per band add six inputs: Positive, Negative and OtherTest for both sexes.
        ' Example for 15to19: Positive M "1", Negative M "3" and Negative F "2", with the others
        ' blank, give "6". Nothing here compares this sum with PrEP_CT_15to19, because the two are
        ' built from separate input boxes.
        frmKP.PrEP_CT_TestResults_15to19.Text = Val(frmKP.PrEP_CT_Positive_M15to19.Text) + Val(frmKP.PrEP_CT_Positive_F15to19.Text) + Val(frmKP.PrEP_CT_Negative_M15to19.Text) + Val(frmKP.PrEP_CT_Negative_F15to19.Text) + Val(frmKP.PrEP_CT_OtherTest_M15to19.Text) + Val(frmKP.PrEP_CT_OtherTest_F15to19.Text)

        frmKP.PrEP_CT_TestResults_20to24.Text = Val(frmKP.PrEP_CT_Positive_M20to24.Text) + Val(frmKP.PrEP_CT_Positive_F20to24.Text) + Val(frmKP.PrEP_CT_Negative_M20to24.Text) + Val(frmKP.PrEP_CT_Negative_F20to24.Text) + Val(frmKP.PrEP_CT_OtherTest_M20to24.Text) + Val(frmKP.PrEP_CT_OtherTest_F20to24.Text)

        frmKP.PrEP_CT_TestResults_25to29.Text = Val(frmKP.PrEP_CT_Positive_M25to29.Text) + Val(frmKP.PrEP_CT_Positive_F25to29.Text) + Val(frmKP.PrEP_CT_Negative_M25to29.Text) + Val(frmKP.PrEP_CT_Negative_F25to29.Text) + Val(frmKP.PrEP_CT_OtherTest_M25to29.Text) + Val(frmKP.PrEP_CT_OtherTest_F25to29.Text)

        frmKP.PrEP_CT_TestResults_30to34.Text = Val(frmKP.PrEP_CT_Positive_M30to34.Text) + Val(frmKP.PrEP_CT_Positive_F30to34.Text) + Val(frmKP.PrEP_CT_Negative_M30to34.Text) + Val(frmKP.PrEP_CT_Negative_F30to34.Text) + Val(frmKP.PrEP_CT_OtherTest_M30to34.Text) + Val(frmKP.PrEP_CT_OtherTest_F30to34.Text)

        frmKP.PrEP_CT_TestResults_35to39.Text = Val(frmKP.PrEP_CT_Positive_M35to39.Text) + Val(frmKP.PrEP_CT_Positive_F35to39.Text) + Val(frmKP.PrEP_CT_Negative_M35to39.Text) + Val(frmKP.PrEP_CT_Negative_F35to39.Text) + Val(frmKP.PrEP_CT_OtherTest_M35to39.Text) + Val(frmKP.PrEP_CT_OtherTest_F35to39.Text)

        frmKP.PrEP_CT_TestResults_40to44.Text = Val(frmKP.PrEP_CT_Positive_M40to44.Text) + Val(frmKP.PrEP_CT_Positive_F40to44.Text) + Val(frmKP.PrEP_CT_Negative_M40to44.Text) + Val(frmKP.PrEP_CT_Negative_F40to44.Text) + Val(frmKP.PrEP_CT_OtherTest_M40to44.Text) + Val(frmKP.PrEP_CT_OtherTest_F40to44.Text)

        frmKP.PrEP_CT_TestResults_45to49.Text = Val(frmKP.PrEP_CT_Positive_M45to49.Text) + Val(frmKP.PrEP_CT_Positive_F45to49.Text) + Val(frmKP.PrEP_CT_Negative_M45to49.Text) + Val(frmKP.PrEP_CT_Negative_F45to49.Text) + Val(frmKP.PrEP_CT_OtherTest_M45to49.Text) + Val(frmKP.PrEP_CT_OtherTest_F45to49.Text)

        frmKP.PrEP_CT_TestResults_50Plus.Text = Val(frmKP.PrEP_CT_Positive_M50Plus.Text) + Val(frmKP.PrEP_CT_Positive_F50Plus.Text) + Val(frmKP.PrEP_CT_Negative_M50Plus.Text) + Val(frmKP.PrEP_CT_Negative_F50Plus.Text) + Val(frmKP.PrEP_CT_OtherTest_M50Plus.Text) + Val(frmKP.PrEP_CT_OtherTest_F50Plus.Text)

        ' Totals the eight TestResults band boxes written above, so it must stay after them.
        frmKP.PrEP_CT_TestResults_Total.Text = Val(frmKP.PrEP_CT_TestResults_15to19.Text) + Val(frmKP.PrEP_CT_TestResults_20to24.Text) + Val(frmKP.PrEP_CT_TestResults_25to29.Text) + Val(frmKP.PrEP_CT_TestResults_30to34.Text) + Val(frmKP.PrEP_CT_TestResults_35to39.Text) + Val(frmKP.PrEP_CT_TestResults_40to44.Text) + Val(frmKP.PrEP_CT_TestResults_45to49.Text) + Val(frmKP.PrEP_CT_TestResults_50Plus.Text)

        ' CT pregnant plus breastfeeding per band, following the same rule as the NEW PregBFeed
        ' boxes.
        frmKP.PrEP_CT_PregBFeed_15to19.Text = Val(frmKP.PrEP_CT_Preg15to19.Text) + Val(frmKP.PrEP_CT_Bfeed15to19.Text)

        frmKP.PrEP_CT_PregBFeed_20to24.Text = Val(frmKP.PrEP_CT_Preg20to24.Text) + Val(frmKP.PrEP_CT_Bfeed20to24.Text)

        frmKP.PrEP_CT_PregBFeed_25to29.Text = Val(frmKP.PrEP_CT_Preg25to29.Text) + Val(frmKP.PrEP_CT_Bfeed25to29.Text)

        frmKP.PrEP_CT_PregBFeed_30to34.Text = Val(frmKP.PrEP_CT_Preg30to34.Text) + Val(frmKP.PrEP_CT_Bfeed30to34.Text)

        frmKP.PrEP_CT_PregBFeed_35to39.Text = Val(frmKP.PrEP_CT_Preg35to39.Text) + Val(frmKP.PrEP_CT_Bfeed35to39.Text)

        frmKP.PrEP_CT_PregBFeed_40to44.Text = Val(frmKP.PrEP_CT_Preg40to44.Text) + Val(frmKP.PrEP_CT_Bfeed40to44.Text)

        frmKP.PrEP_CT_PregBFeed_45to49.Text = Val(frmKP.PrEP_CT_Preg45to49.Text) + Val(frmKP.PrEP_CT_Bfeed45to49.Text)

        frmKP.PrEP_CT_PregBFeed_50Plus.Text = Val(frmKP.PrEP_CT_Preg50Plus.Text) + Val(frmKP.PrEP_CT_Bfeed50Plus.Text)

        ' Totals the eight CT PregBFeed band boxes, so those must be set first.
        frmKP.PrEP_CT_PregBFeed_Total.Text = Val(frmKP.PrEP_CT_PregBFeed_15to19.Text) + Val(frmKP.PrEP_CT_PregBFeed_20to24.Text) + Val(frmKP.PrEP_CT_PregBFeed_25to29.Text) + Val(frmKP.PrEP_CT_PregBFeed_30to34.Text) + Val(frmKP.PrEP_CT_PregBFeed_35to39.Text) + Val(frmKP.PrEP_CT_PregBFeed_40to44.Text) + Val(frmKP.PrEP_CT_PregBFeed_45to49.Text) + Val(frmKP.PrEP_CT_PregBFeed_50Plus.Text)

        ' CT distribution per band adds four inputs: facility and community for both sexes.
        frmKP.PrEP_CT_PrEPDistribution_15to19.Text = Val(frmKP.PrEP_CT_Facility_M15to19.Text) + Val(frmKP.PrEP_CT_Facility_F15to19.Text) + Val(frmKP.PrEP_CT_Community_M15to19.Text) + Val(frmKP.PrEP_CT_Community_F15to19.Text)

        frmKP.PrEP_CT_PrEPDistribution_20to24.Text = Val(frmKP.PrEP_CT_Facility_M20to24.Text) + Val(frmKP.PrEP_CT_Facility_F20to24.Text) + Val(frmKP.PrEP_CT_Community_M20to24.Text) + Val(frmKP.PrEP_CT_Community_F20to24.Text)

        frmKP.PrEP_CT_PrEPDistribution_25to29.Text = Val(frmKP.PrEP_CT_Facility_M25to29.Text) + Val(frmKP.PrEP_CT_Facility_F25to29.Text) + Val(frmKP.PrEP_CT_Community_M25to29.Text) + Val(frmKP.PrEP_CT_Community_F25to29.Text)

        frmKP.PrEP_CT_PrEPDistribution_30to34.Text = Val(frmKP.PrEP_CT_Facility_M30to34.Text) + Val(frmKP.PrEP_CT_Facility_F30to34.Text) + Val(frmKP.PrEP_CT_Community_M30to34.Text) + Val(frmKP.PrEP_CT_Community_F30to34.Text)

        frmKP.PrEP_CT_PrEPDistribution_35to39.Text = Val(frmKP.PrEP_CT_Facility_M35to39.Text) + Val(frmKP.PrEP_CT_Facility_F35to39.Text) + Val(frmKP.PrEP_CT_Community_M35to39.Text) + Val(frmKP.PrEP_CT_Community_F35to39.Text)

        frmKP.PrEP_CT_PrEPDistribution_40to44.Text = Val(frmKP.PrEP_CT_Facility_M40to44.Text) + Val(frmKP.PrEP_CT_Facility_F40to44.Text) + Val(frmKP.PrEP_CT_Community_M40to44.Text) + Val(frmKP.PrEP_CT_Community_F40to44.Text)

        frmKP.PrEP_CT_PrEPDistribution_45to49.Text = Val(frmKP.PrEP_CT_Facility_M45to49.Text) + Val(frmKP.PrEP_CT_Facility_F45to49.Text) + Val(frmKP.PrEP_CT_Community_M45to49.Text) + Val(frmKP.PrEP_CT_Community_F45to49.Text)

        frmKP.PrEP_CT_PrEPDistribution_50Plus.Text = Val(frmKP.PrEP_CT_Facility_M50Plus.Text) + Val(frmKP.PrEP_CT_Facility_F50Plus.Text) + Val(frmKP.PrEP_CT_Community_M50Plus.Text) + Val(frmKP.PrEP_CT_Community_F50Plus.Text)

        ' Reads the eight CT distribution band boxes above. For whole numbers it matches the four
        ' CT facility and community row totals added together.
        frmKP.PrEP_CT_PrEPDistribution_Total.Text = Val(frmKP.PrEP_CT_PrEPDistribution_15to19.Text) + Val(frmKP.PrEP_CT_PrEPDistribution_20to24.Text) + Val(frmKP.PrEP_CT_PrEPDistribution_25to29.Text) + Val(frmKP.PrEP_CT_PrEPDistribution_30to34.Text) + Val(frmKP.PrEP_CT_PrEPDistribution_35to39.Text) + Val(frmKP.PrEP_CT_PrEPDistribution_40to44.Text) + Val(frmKP.PrEP_CT_PrEPDistribution_45to49.Text) + Val(frmKP.PrEP_CT_PrEPDistribution_50Plus.Text)

        ' CT PrEP type per band adds six inputs: oral, injectable and other PrEP for both sexes.
        frmKP.PrEP_CT_PrEPType_15to19.Text = Val(frmKP.PrEP_CT_Oral_M15to19.Text) + Val(frmKP.PrEP_CT_Oral_F15to19.Text) + Val(frmKP.PrEP_CT_Injectable_M15to19.Text) + Val(frmKP.PrEP_CT_Injectable_F15to19.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M15to19.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F15to19.Text)

        frmKP.PrEP_CT_PrEPType_15to19.Text = Val(frmKP.PrEP_CT_Oral_M15to19.Text) + Val(frmKP.PrEP_CT_Oral_F15to19.Text) + Val(frmKP.PrEP_CT_Injectable_M15to19.Text) + Val(frmKP.PrEP_CT_Injectable_F15to19.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M15to19.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F15to19.Text)

        frmKP.PrEP_CT_PrEPType_20to24.Text = Val(frmKP.PrEP_CT_Oral_M20to24.Text) + Val(frmKP.PrEP_CT_Oral_F20to24.Text) + Val(frmKP.PrEP_CT_Injectable_M20to24.Text) + Val(frmKP.PrEP_CT_Injectable_F20to24.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M20to24.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F20to24.Text)

        frmKP.PrEP_CT_PrEPType_25to29.Text = Val(frmKP.PrEP_CT_Oral_M25to29.Text) + Val(frmKP.PrEP_CT_Oral_F25to29.Text) + Val(frmKP.PrEP_CT_Injectable_M25to29.Text) + Val(frmKP.PrEP_CT_Injectable_F25to29.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M25to29.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F25to29.Text)

        frmKP.PrEP_CT_PrEPType_30to34.Text = Val(frmKP.PrEP_CT_Oral_M30to34.Text) + Val(frmKP.PrEP_CT_Oral_F30to34.Text) + Val(frmKP.PrEP_CT_Injectable_M30to34.Text) + Val(frmKP.PrEP_CT_Injectable_F30to34.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M30to34.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F30to34.Text)

        frmKP.PrEP_CT_PrEPType_35to39.Text = Val(frmKP.PrEP_CT_Oral_M35to39.Text) + Val(frmKP.PrEP_CT_Oral_F35to39.Text) + Val(frmKP.PrEP_CT_Injectable_M35to39.Text) + Val(frmKP.PrEP_CT_Injectable_F35to39.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M35to39.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F35to39.Text)

        frmKP.PrEP_CT_PrEPType_40to44.Text = Val(frmKP.PrEP_CT_Oral_M40to44.Text) + Val(frmKP.PrEP_CT_Oral_F40to44.Text) + Val(frmKP.PrEP_CT_Injectable_M40to44.Text) + Val(frmKP.PrEP_CT_Injectable_F40to44.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M40to44.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F40to44.Text)

        frmKP.PrEP_CT_PrEPType_45to49.Text = Val(frmKP.PrEP_CT_Oral_M45to49.Text) + Val(frmKP.PrEP_CT_Oral_F45to49.Text) + Val(frmKP.PrEP_CT_Injectable_M45to49.Text) + Val(frmKP.PrEP_CT_Injectable_F45to49.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M45to49.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F45to49.Text)

        frmKP.PrEP_CT_PrEPType_50Plus.Text = Val(frmKP.PrEP_CT_Oral_M50Plus.Text) + Val(frmKP.PrEP_CT_Oral_F50Plus.Text) + Val(frmKP.PrEP_CT_Injectable_M50Plus.Text) + Val(frmKP.PrEP_CT_Injectable_F50Plus.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M50Plus.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F50Plus.Text)

        frmKP.PrEP_CT_PrEPType_Total.Text = Val(frmKP.PrEP_CT_Oral_F15to19.Text) + Val(frmKP.PrEP_CT_Injectable_M15to19.Text) + Val(frmKP.PrEP_CT_Injectable_F15to19.Text) + Val(frmKP.PrEP_CT_OtherPrEP_M15to19.Text) + Val(frmKP.PrEP_CT_OtherPrEP_F15to19.Text)

        ' Sums the eight CT PrEP-type band boxes. It is the last assignment to
        ' PrEP_CT_PrEPType_Total in this sub, so this sum is what the box shows once the sub
        ' returns.
        frmKP.PrEP_CT_PrEPType_Total.Text = Val(frmKP.PrEP_CT_PrEPType_15to19.Text) + Val(frmKP.PrEP_CT_PrEPType_20to24.Text) + Val(frmKP.PrEP_CT_PrEPType_25to29.Text) + Val(frmKP.PrEP_CT_PrEPType_30to34.Text) + Val(frmKP.PrEP_CT_PrEPType_35to39.Text) + Val(frmKP.PrEP_CT_PrEPType_40to44.Text) + Val(frmKP.PrEP_CT_PrEPType_45to49.Text) + Val(frmKP.PrEP_CT_PrEPType_50Plus.Text)

    End Sub

End Module
