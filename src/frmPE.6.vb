Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Partial Public Class frmPE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One KeyPress filter for every count box on both tab pages, the PE and vPE boxes and the
    ''' named sex and age-band boxes. A text box gets the filter only if it is listed in this
    ''' Handles clause, so a new count box must be added here as well as in the designer.
    ''' </summary>
    Private Sub PE002_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PE030.KeyPress, PE031.KeyPress, PE032.KeyPress, PE033.KeyPress, PE080.KeyPress, PE081.KeyPress, PE082.KeyPress, PE083.KeyPress, PE054.KeyPress, PE055.KeyPress, PE056.KeyPress, PE057.KeyPress, PE058.KeyPress, PE027.KeyPress, PE028.KeyPress, PE052.KeyPress, PE077.KeyPress, PE053.KeyPress, PE029.KeyPress, PE079.KeyPress, PE078.KeyPress, PE104.KeyPress, PE105.KeyPress, PE106.KeyPress, PE107.KeyPress, PE108.KeyPress, PE133.KeyPress, PE132.KeyPress, PE131.KeyPress, PE130.KeyPress,
        PE034.KeyPress, PE059.KeyPress, PE084.KeyPress, PE109.KeyPress, PE129.KeyPress, PE154.KeyPress, PE179.KeyPress, PE155.KeyPress, PE180.KeyPress, PE134.KeyPress, PE159.KeyPress, PE158.KeyPress, PE184.KeyPress, PE183.KeyPress, PE156.KeyPress, PE157.KeyPress, PE181.KeyPress, PE182.KeyPress, PE013.KeyPress, PE014.KeyPress, PE015.KeyPress, PE016.KeyPress, PE204.KeyPress, PE229.KeyPress, PE205.KeyPress, PE230.KeyPress, PE017.KeyPress, PE042.KeyPress, PE067.KeyPress, PE092.KeyPress,
        PE117.KeyPress, PE142.KeyPress, PE167.KeyPress, PE192.KeyPress, PE217.KeyPress, PE242.KeyPress, PE206.KeyPress, PE231.KeyPress, PE232.KeyPress, PE207.KeyPress, PE208.KeyPress, PE233.KeyPress, PE102.KeyPress, PE209.KeyPress, PE234.KeyPress, PE227.KeyPress, PE228.KeyPress, PE202.KeyPress, PE203.KeyPress, PE177.KeyPress, PE178.KeyPress, PE152.KeyPress, PE153.KeyPress, PE127.KeyPress, PE103.KeyPress, PE128.KeyPress, PE035.KeyPress, PE037.KeyPress, PE038.KeyPress, PE039.KeyPress,
        PE040.KeyPress, PE041.KeyPress, PE066.KeyPress, PE091.KeyPress, PE116.KeyPress, PE141.KeyPress, PE166.KeyPress, PE191.KeyPress, PE216.KeyPress, PE241.KeyPress, PE235.KeyPress, PE237.KeyPress, PE238.KeyPress, PE239.KeyPress, PE240.KeyPress, PE063.KeyPress, PE060.KeyPress, PE062.KeyPress, PE064.KeyPress, PE065.KeyPress, PE090.KeyPress, PE089.KeyPress, PE210.KeyPress, PE212.KeyPress, PE213.KeyPress, PE214.KeyPress, PE215.KeyPress, PE185.KeyPress, PE187.KeyPress, PE188.KeyPress,
        PE085.KeyPress, PE087.KeyPress, PE088.KeyPress, PE115.KeyPress, PE189.KeyPress, PE190.KeyPress, PE140.KeyPress, PE165.KeyPress, PE112.KeyPress, PE137.KeyPress, PE162.KeyPress, PE110.KeyPress, PE135.KeyPress, PE160.KeyPress, PE113.KeyPress, PE114.KeyPress, PE138.KeyPress, PE163.KeyPress, PE139.KeyPress, PE164.KeyPress, PE025.KeyPress, PE050.KeyPress, PE075.KeyPress, PE100.KeyPress, PE125.KeyPress, PE150.KeyPress, PE175.KeyPress, PE200.KeyPress, PE225.KeyPress, PE250.KeyPress,
        PE018.KeyPress, PE019.KeyPress, PE020.KeyPress, PE021.KeyPress, PE022.KeyPress, PE024.KeyPress, PE049.KeyPress, PE074.KeyPress, PE099.KeyPress, PE124.KeyPress, PE149.KeyPress, PE174.KeyPress, PE199.KeyPress, PE224.KeyPress, PE249.KeyPress, PE043.KeyPress, PE045.KeyPress, PE044.KeyPress, PE023.KeyPress, PE046.KeyPress, PE047.KeyPress, PE048.KeyPress, PE073.KeyPress, PE098.KeyPress, PE123.KeyPress, PE148.KeyPress, PE173.KeyPress, PE198.KeyPress, PE223.KeyPress, PE248.KeyPress,
        PE068.KeyPress, PE069.KeyPress, PE070.KeyPress, PE071.KeyPress, PE072.KeyPress, PE097.KeyPress, PE093.KeyPress, PE094.KeyPress, PE095.KeyPress, PE096.KeyPress, PE243.KeyPress, PE218.KeyPress, PE219.KeyPress, PE244.KeyPress, PE220.KeyPress, PE245.KeyPress, PE221.KeyPress, PE246.KeyPress, PE222.KeyPress, PE247.KeyPress, PE122.KeyPress, PE147.KeyPress, PE172.KeyPress, PE197.KeyPress, PE193.KeyPress, PE194.KeyPress, PE195.KeyPress, PE196.KeyPress, PE118.KeyPress, PE143.KeyPress,
        PE168.KeyPress, PE121.KeyPress, PE146.KeyPress, PE171.KeyPress, PE169.KeyPress, PE170.KeyPress, PE120.KeyPress, PE145.KeyPress, PE119.KeyPress, PE144.KeyPress, PE036.KeyPress, PE061.KeyPress, PE086.KeyPress, PE111.KeyPress, PE136.KeyPress, PE161.KeyPress, PE186.KeyPress, PE211.KeyPress, PE236.KeyPress, PE002.KeyPress, PE003.KeyPress, PE004.KeyPress, PE005.KeyPress, PE006.KeyPress, PE007.KeyPress, PE008.KeyPress, PE009.KeyPress, PE010.KeyPress, PE011.KeyPress, PE012.KeyPress,
        vPE030.KeyPress, vPE031.KeyPress, vPE032.KeyPress, vPE033.KeyPress, vPE080.KeyPress, vPE081.KeyPress, vPE082.KeyPress, vPE083.KeyPress, vPE054.KeyPress, vPE055.KeyPress, vPE056.KeyPress, vPE057.KeyPress, vPE058.KeyPress, vPE027.KeyPress, vPE028.KeyPress, vPE052.KeyPress, vPE077.KeyPress, vPE053.KeyPress, vPE029.KeyPress, vPE079.KeyPress, vPE078.KeyPress, vPE104.KeyPress, vPE105.KeyPress, vPE106.KeyPress, vPE107.KeyPress, vPE108.KeyPress, vPE133.KeyPress, vPE132.KeyPress, vPE131.KeyPress, vPE130.KeyPress,
        vPE034.KeyPress, vPE059.KeyPress, vPE084.KeyPress, vPE109.KeyPress, vPE129.KeyPress, vPE154.KeyPress, vPE179.KeyPress, vPE155.KeyPress, vPE180.KeyPress, vPE134.KeyPress, vPE159.KeyPress, vPE158.KeyPress, vPE184.KeyPress, vPE183.KeyPress, vPE156.KeyPress, vPE157.KeyPress, vPE181.KeyPress, vPE182.KeyPress, vPE013.KeyPress, vPE014.KeyPress, vPE015.KeyPress, vPE016.KeyPress, vPE204.KeyPress, vPE229.KeyPress, vPE205.KeyPress, vPE230.KeyPress, vPE017.KeyPress, vPE042.KeyPress, vPE067.KeyPress, vPE092.KeyPress,
        vPE117.KeyPress, vPE142.KeyPress, vPE167.KeyPress, vPE192.KeyPress, vPE217.KeyPress, vPE242.KeyPress, vPE206.KeyPress, vPE231.KeyPress, vPE232.KeyPress, vPE207.KeyPress, vPE208.KeyPress, vPE233.KeyPress, vPE102.KeyPress, vPE209.KeyPress, vPE234.KeyPress, vPE227.KeyPress, vPE228.KeyPress, vPE202.KeyPress, vPE203.KeyPress, vPE177.KeyPress, vPE178.KeyPress, vPE152.KeyPress, vPE153.KeyPress, vPE127.KeyPress, vPE103.KeyPress, vPE128.KeyPress, vPE035.KeyPress, vPE037.KeyPress, vPE038.KeyPress, vPE039.KeyPress,
        vPE040.KeyPress, vPE041.KeyPress, vPE066.KeyPress, vPE091.KeyPress, vPE116.KeyPress, vPE141.KeyPress, vPE166.KeyPress, vPE191.KeyPress, vPE216.KeyPress, vPE241.KeyPress, vPE235.KeyPress, vPE237.KeyPress, vPE238.KeyPress, vPE239.KeyPress, vPE240.KeyPress, vPE063.KeyPress, vPE060.KeyPress, vPE062.KeyPress, vPE064.KeyPress, vPE065.KeyPress, vPE090.KeyPress, vPE089.KeyPress, vPE210.KeyPress, vPE212.KeyPress, vPE213.KeyPress, vPE214.KeyPress, vPE215.KeyPress, vPE185.KeyPress, vPE187.KeyPress, vPE188.KeyPress,
        vPE085.KeyPress, vPE087.KeyPress, vPE088.KeyPress, vPE115.KeyPress, vPE189.KeyPress, vPE190.KeyPress, vPE140.KeyPress, vPE165.KeyPress, vPE112.KeyPress, vPE137.KeyPress, vPE162.KeyPress, vPE110.KeyPress, vPE135.KeyPress, vPE160.KeyPress, vPE113.KeyPress, vPE114.KeyPress, vPE138.KeyPress, vPE163.KeyPress, vPE139.KeyPress, vPE164.KeyPress, vPE025.KeyPress, vPE050.KeyPress, vPE075.KeyPress, vPE100.KeyPress, vPE125.KeyPress, vPE150.KeyPress, vPE175.KeyPress, vPE200.KeyPress, vPE225.KeyPress, vPE250.KeyPress,
        vPE018.KeyPress, vPE019.KeyPress, vPE020.KeyPress, vPE021.KeyPress, vPE022.KeyPress, vPE024.KeyPress, vPE049.KeyPress, vPE074.KeyPress, vPE099.KeyPress, vPE124.KeyPress, vPE149.KeyPress, vPE174.KeyPress, vPE199.KeyPress, vPE224.KeyPress, vPE249.KeyPress, vPE043.KeyPress, vPE045.KeyPress, vPE044.KeyPress, vPE023.KeyPress, vPE046.KeyPress, vPE047.KeyPress, vPE048.KeyPress, vPE073.KeyPress, vPE098.KeyPress, vPE123.KeyPress, vPE148.KeyPress, vPE173.KeyPress, vPE198.KeyPress, vPE223.KeyPress, vPE248.KeyPress,
        vPE068.KeyPress, vPE069.KeyPress, vPE070.KeyPress, vPE071.KeyPress, vPE072.KeyPress, vPE097.KeyPress, vPE093.KeyPress, vPE094.KeyPress, vPE095.KeyPress, vPE096.KeyPress, vPE243.KeyPress, vPE218.KeyPress, vPE219.KeyPress, vPE244.KeyPress, vPE220.KeyPress, vPE245.KeyPress, vPE221.KeyPress, vPE246.KeyPress, vPE222.KeyPress, vPE247.KeyPress, vPE122.KeyPress, vPE147.KeyPress, vPE172.KeyPress, vPE197.KeyPress, vPE193.KeyPress, vPE194.KeyPress, vPE195.KeyPress, vPE196.KeyPress, vPE118.KeyPress, vPE143.KeyPress,
        vPE168.KeyPress, vPE121.KeyPress, vPE146.KeyPress, vPE171.KeyPress, vPE169.KeyPress, vPE170.KeyPress, vPE120.KeyPress, vPE145.KeyPress, vPE119.KeyPress, vPE144.KeyPress, vPE036.KeyPress, vPE061.KeyPress, vPE086.KeyPress, vPE111.KeyPress, vPE136.KeyPress, vPE161.KeyPress, vPE186.KeyPress, vPE211.KeyPress, vPE236.KeyPress, vPE002.KeyPress, vPE003.KeyPress, vPE004.KeyPress, vPE005.KeyPress, vPE006.KeyPress, vPE007.KeyPress, vPE008.KeyPress, vPE009.KeyPress, vPE010.KeyPress, vPE011.KeyPress, vPE012.KeyPress,
        OtherDiseasesDeath_M25to29.KeyPress, OtherDiseasesDeath_M20to24.KeyPress, OtherDiseasesDeath_M15to19.KeyPress, OtherDiseasesDeath_M10to14.KeyPress, OtherDiseasesDeath_F25to29.KeyPress, OtherDiseasesDeath_F20to24.KeyPress, OtherInfectiousDeath_F25to29.KeyPress, OtherDiseasesDeath_F10to14.KeyPress, OtherInfectiousDeath_M25to29.KeyPress, OtherInfectiousDeath_M20to24.KeyPress, OtherInfectiousDeath_M15to19.KeyPress, OtherInfectiousDeath_M10to14.KeyPress,
        NotTracked_M25to29.KeyPress, NotTracked_M20to24.KeyPress, NotTracked_M15to19.KeyPress, NotTracked_M10to14.KeyPress, NotTracked_F25to29.KeyPress, NotTracked_F20to24.KeyPress, NotTracked_F15to19.KeyPress, NotTracked_F10to14.KeyPress,
        RegisteredAsNew_M25to29.KeyPress, RegisteredAsNew_M20to24.KeyPress, RegisteredAsNew_M15to19.KeyPress, RegisteredAsNew_M10to14.KeyPress, RegisteredAsNew_F25to29.KeyPress, RegisteredAsNew_F20to24.KeyPress, RegisteredAsNew_F15to19.KeyPress, RegisteredAsNew_F10to14.KeyPress,
        Death_M25to29.KeyPress, Death_M20to24.KeyPress, Death_M15to19.KeyPress, Death_M10to14.KeyPress, Death_F25to29.KeyPress, Death_F20to24.KeyPress, Death_F15to19.KeyPress, Death_F10to14.KeyPress,
        NotHIVPos_M25to29.KeyPress, NotHIVPos_M20to24.KeyPress, NotHIVPos_M15to19.KeyPress, NotHIVPos_M10to14.KeyPress, NotHIVPos_F25to29.KeyPress, NotHIVPos_F20to24.KeyPress, NotHIVPos_F15to19.KeyPress, NotHIVPos_F10to14.KeyPress,
        OptOut_M25to29.KeyPress, OptOut_M20to24.KeyPress, OptOut_M15to19.KeyPress, OptOut_M10to14.KeyPress, OptOut_F25to29.KeyPress, OptOut_F20to24.KeyPress, OptOut_F15to19.KeyPress, OptOut_F10to14.KeyPress,
        ReturnBack_M25to29.KeyPress, ReturnBack_M20to24.KeyPress, ReturnBack_M15to19.KeyPress, ReturnBack_M10to14.KeyPress, ReturnBack_F25to29.KeyPress, ReturnBack_F20to24.KeyPress, ReturnBack_F15to19.KeyPress, ReturnBack_F10to14.KeyPress,
        RegularAttend_M25to29.KeyPress, RegularAttend_M20to24.KeyPress, RegularAttend_M15to19.KeyPress, RegularAttend_M10to14.KeyPress, RegularAttend_F25to29.KeyPress, RegularAttend_F20to24.KeyPress, RegularAttend_F15to19.KeyPress, RegularAttend_F10to14.KeyPress,
        PromiseToCome_M25to29.KeyPress, PromiseToCome_M20to24.KeyPress, PromiseToCome_M15to19.KeyPress, PromiseToCome_M10to14.KeyPress, PromiseToCome_F25to29.KeyPress, PromiseToCome_F20to24.KeyPress, PromiseToCome_F15to19.KeyPress, PromiseToCome_F10to14.KeyPress,
        SelfTO_M25to29.KeyPress, SelfTO_M20to24.KeyPress, SelfTO_M15to19.KeyPress, SelfTO_M10to14.KeyPress, SelfTO_F25to29.KeyPress, SelfTO_F20to24.KeyPress, SelfTO_F15to19.KeyPress, SelfTO_F10to14.KeyPress,
        ConfirmTO_M25to29.KeyPress, ConfirmTO_M20to24.KeyPress, ConfirmTO_M15to19.KeyPress, ConfirmTO_M10to14.KeyPress, ConfirmTO_F25to29.KeyPress, ConfirmTO_F20to24.KeyPress, ConfirmTO_F15to19.KeyPress, ConfirmTO_F10to14.KeyPress,
        NetLoss_M25to29.KeyPress, NetLoss_M20to24.KeyPress, NetLoss_M15to19.KeyPress, NetLoss_M10to14.KeyPress, NetLoss_F25to29.KeyPress, NetLoss_F20to24.KeyPress, NetLoss_F15to19.KeyPress, NetLoss_F10to14.KeyPress,
        RegisteredAsNew_FLT1.KeyPress, NotTracked_F1to4.KeyPress, NotTracked_F5to9.KeyPress, NotTracked_F50Plus.KeyPress, NotTracked_MLT1.KeyPress, NotTracked_M1to4.KeyPress, NotTracked_M5to9.KeyPress, NotTracked_M50Plus.KeyPress,
        NotHIVPos_MLT1.KeyPress, NotHIVPos_M1to4.KeyPress, NotHIVPos_M5to9.KeyPress, NotHIVPos_M50Plus.KeyPress, NotHIVPos_F1to4.KeyPress, NotHIVPos_F5to9.KeyPress, NotHIVPos_F50Plus.KeyPress,
        ReturnBack_FLT1.KeyPress, ReturnBack_F1to4.KeyPress, ReturnBack_F5to9.KeyPress, ReturnBack_F50Plus.KeyPress, ReturnBack_MLT1.KeyPress, ReturnBack_M1to4.KeyPress, OtherInfectiousDeath_M1to4.KeyPress, ReturnBack_M5to9.KeyPress, TBDeath_M5to9.KeyPress, ReturnBack_M50Plus.KeyPress,
        RegisteredAsNew_M50Plus.KeyPress, RegisteredAsNew_M5to9.KeyPress, RegisteredAsNew_M1to4.KeyPress, RegisteredAsNew_MLT1.KeyPress, RegisteredAsNew_F50Plus.KeyPress, RegisteredAsNew_F5to9.KeyPress, RegisteredAsNew_F1to4.KeyPress, NotTracked_FLT1.KeyPress,
        OtherInfectiousDeath_M5to9.KeyPress, Death_M50Plus.KeyPress, Death_M5to9.KeyPress, Death_M1to4.KeyPress, OtherInfectiousDeath_FLT1.KeyPress, Death_MLT1.KeyPress, OtherInfectiousDeath_F5to9.KeyPress, OtherInfectiousDeath_MLT1.KeyPress, Death_F50Plus.KeyPress, Death_F5to9.KeyPress,
        UnknownCauseDeath_M40to44.KeyPress, Death_F1to4.KeyPress, CancerDeath_M50Plus.KeyPress, Death_FLT1.KeyPress, TBDeath_M50Plus.KeyPress, UnknownCauseDeath_M35to39.KeyPress, OtherDiseasesDeath_M50Plus.KeyPress, OtherDiseasesDeath_M5to9.KeyPress, TBDeath_M1to4.KeyPress, OtherDiseasesDeath_M1to4.KeyPress,
        TBDeath_MLT1.KeyPress, RegularAttend_M50Plus.KeyPress, OtherDiseasesDeath_MLT1.KeyPress, CancerDeath_F50Plus.KeyPress, CancerDeath_F1to4.KeyPress, CancerDeath_M5to9.KeyPress, RegularAttend_M5to9.KeyPress, PromiseToCome_M1to4.KeyPress, OtherDiseasesDeath_F50Plus.KeyPress, SelfTO_M1to4.KeyPress,
        CancerDeath_MLT1.KeyPress, OtherDiseasesDeath_F5to9.KeyPress, NetLoss_M5to9.KeyPress, RegularAttend_M1to4.KeyPress, RegularAttend_MLT1.KeyPress, OtherDiseasesDeath_F1to4.KeyPress, TBDeath_F50Plus.KeyPress, OtherDiseasesDeath_FLT1.KeyPress, CancerDeath_M1to4.KeyPress, UnknownCauseDeath_M50Plus.KeyPress,
        TBDeath_F5to9.KeyPress, TBDeath_FLT1.KeyPress, TBDeath_F1to4.KeyPress, RegularAttend_F50Plus.KeyPress, RegularAttend_F5to9.KeyPress, RegularAttend_F1to4.KeyPress, RegularAttend_FLT1.KeyPress, CancerDeath_F5to9.KeyPress, PromiseToCome_M50Plus.KeyPress, PromiseToCome_M5to9.KeyPress,
        PromiseToCome_MLT1.KeyPress, CancerDeath_FLT1.KeyPress, PromiseToCome_F5to9.KeyPress, PromiseToCome_FLT1.KeyPress, UnknownCauseDeath_M45to49.KeyPress, SelfTO_M50Plus.KeyPress, SelfTO_M5to9.KeyPress, SelfTO_F5to9.KeyPress, ConfirmTO_M50Plus.KeyPress, NetLoss_M50Plus.KeyPress,
        NetLoss_M1to4.KeyPress, NetLoss_MLT1.KeyPress, ConfirmTO_F1to4.KeyPress, ConfirmTO_F50Plus.KeyPress, SelfTO_F50Plus.KeyPress, PromiseToCome_F50Plus.KeyPress, PromiseToCome_F1to4.KeyPress, NetLoss_FLT1.KeyPress, NetLoss_F50Plus.KeyPress, NetLoss_F1to4.KeyPress,
        NetLoss_F5to9.KeyPress, ConfirmTO_MLT1.KeyPress, SelfTO_MLT1.KeyPress, ConfirmTO_M5to9.KeyPress, ConfirmTO_FLT1.KeyPress, ConfirmTO_F5to9.KeyPress, ConfirmTO_M1to4.KeyPress, NotHIVPos_FLT1.KeyPress,
        OptOut_FLT1.KeyPress, OptOut_F1to4.KeyPress, OptOut_F5to9.KeyPress, OptOut_F50Plus.KeyPress, OptOut_MLT1.KeyPress, OptOut_M1to4.KeyPress, OptOut_M5to9.KeyPress, OptOut_M50Plus.KeyPress, OtherInfectiousDeath_F1to4.KeyPress,
        CancerDeath_F10to14.KeyPress, CancerDeath_F15to19.KeyPress, CancerDeath_F20to24.KeyPress, CancerDeath_F25to29.KeyPress, CancerDeath_M10to14.KeyPress, CancerDeath_M15to19.KeyPress, CancerDeath_M20to24.KeyPress, CancerDeath_M25to29.KeyPress,
        TBDeath_M25to29.KeyPress, TBDeath_M20to24.KeyPress, TBDeath_M15to19.KeyPress, TBDeath_M10to14.KeyPress, TBDeath_F25to29.KeyPress, TBDeath_F20to24.KeyPress, TBDeath_F15to19.KeyPress, TBDeath_F10to14.KeyPress,
        ConfirmTO_M35to39.KeyPress, ConfirmTO_M30to34.KeyPress, ConfirmTO_F45to49.KeyPress, ConfirmTO_F40to44.KeyPress, ConfirmTO_F35to39.KeyPress, ConfirmTO_F30to34.KeyPress,
        NetLoss_M45to49.KeyPress, NetLoss_M40to44.KeyPress, NetLoss_M35to39.KeyPress, NetLoss_F30to34.KeyPress, NetLoss_M30to34.KeyPress, NetLoss_F45to49.KeyPress, NetLoss_F40to44.KeyPress, NetLoss_F35to39.KeyPress,
        CancerDeath_M30to34.KeyPress, CancerDeath_F45to49.KeyPress, CancerDeath_F40to44.KeyPress, CancerDeath_F35to39.KeyPress, CancerDeath_F30to34.KeyPress,
        TBDeath_M45to49.KeyPress, TBDeath_M40to44.KeyPress, TBDeath_M35to39.KeyPress, TBDeath_M30to34.KeyPress, UnableToLocate_FLT1.KeyPress, TBDeath_F45to49.KeyPress, TBDeath_F40to44.KeyPress, TBDeath_F35to39.KeyPress, TBDeath_F30to34.KeyPress,
        UnableToLocate_M50Plus.KeyPress, UnableToLocate_M45to49.KeyPress, UnableToLocate_M40to44.KeyPress, UnableToLocate_M35to39.KeyPress, UnableToLocate_M30to34.KeyPress, UnableToLocate_M25to29.KeyPress, UnableToLocate_M20to24.KeyPress, UnableToLocate_M15to19.KeyPress, UnableToLocate_M10to14.KeyPress, UnableToLocate_M5to9.KeyPress, UnableToLocate_M1to4.KeyPress, UnableToLocate_MLT1.KeyPress,
        NotTracked_M30to34.KeyPress, UnableToLocate_F50Plus.KeyPress, UnableToLocate_F45to49.KeyPress, UnableToLocate_F40to44.KeyPress, UnableToLocate_F35to39.KeyPress, UnableToLocate_F30to34.KeyPress, UnableToLocate_F25to29.KeyPress, UnableToLocate_F20to24.KeyPress, UnableToLocate_F15to19.KeyPress, UnableToLocate_F10to14.KeyPress, UnableToLocate_F5to9.KeyPress, UnableToLocate_F1to4.KeyPress,
        SelfTO_F1to4.KeyPress, NotTracked_M45to49.KeyPress, NotTracked_M40to44.KeyPress, NotTracked_M35to39.KeyPress, NotTracked_F45to49.KeyPress, NotTracked_F40to44.KeyPress, NotTracked_F35to39.KeyPress, NotTracked_F30to34.KeyPress,
        RegularAttend_F30to34.KeyPress, RegisteredAsNew_M45to49.KeyPress, RegisteredAsNew_M40to44.KeyPress, PromiseToCome_M45to49.KeyPress, RegisteredAsNew_M35to39.KeyPress, RegisteredAsNew_M30to34.KeyPress, PromiseToCome_M40to44.KeyPress, RegisteredAsNew_F45to49.KeyPress, RegisteredAsNew_F40to44.KeyPress, PromiseToCome_M35to39.KeyPress,
        RegisteredAsNew_F35to39.KeyPress, RegisteredAsNew_F30to34.KeyPress, PromiseToCome_M30to34.KeyPress, Death_M45to49.KeyPress, Death_M40to44.KeyPress, PromiseToCome_F45to49.KeyPress, RegularAttend_F35to39.KeyPress, Death_M35to39.KeyPress, Death_M30to34.KeyPress, PromiseToCome_F40to44.KeyPress,
        Death_F45to49.KeyPress, Death_F40to44.KeyPress, PromiseToCome_F35to39.KeyPress, Death_F35to39.KeyPress, Death_F30to34.KeyPress, PromiseToCome_F30to34.KeyPress, NotHIVPos_M45to49.KeyPress, NotHIVPos_M40to44.KeyPress, SelfTO_M45to49.KeyPress, NotHIVPos_M35to39.KeyPress,
        NotHIVPos_M30to34.KeyPress, SelfTO_M40to44.KeyPress, NotHIVPos_F45to49.KeyPress, NotHIVPos_F40to44.KeyPress, SelfTO_M35to39.KeyPress, NotHIVPos_F35to39.KeyPress, NotHIVPos_F30to34.KeyPress, NotConfirmTO_F30to34.KeyPress, OptOut_M45to49.KeyPress, SelfTO_M30to34.KeyPress,
        OptOut_M40to44.KeyPress, OptOut_M35to39.KeyPress, SelfTO_F45to49.KeyPress, OptOut_M30to34.KeyPress, OptOut_F45to49.KeyPress, SelfTO_F40to44.KeyPress, OptOut_F40to44.KeyPress, OptOut_F35to39.KeyPress, SelfTO_F35to39.KeyPress, OptOut_F30to34.KeyPress,
        ReturnBack_M45to49.KeyPress, SelfTO_F30to34.KeyPress, ReturnBack_M40to44.KeyPress, ReturnBack_M35to39.KeyPress, ReturnBack_M30to34.KeyPress, ReturnBack_F45to49.KeyPress, ReturnBack_F40to44.KeyPress, ReturnBack_F35to39.KeyPress, NotConfirmTO_M50Plus.KeyPress, ReturnBack_F30to34.KeyPress,
        RegularAttend_M45to49.KeyPress, NotConfirmTO_M45to49.KeyPress, RegularAttend_M40to44.KeyPress, RegularAttend_M35to39.KeyPress, NotConfirmTO_M40to44.KeyPress, RegularAttend_M30to34.KeyPress, RegularAttend_F45to49.KeyPress, NotConfirmTO_M35to39.KeyPress, RegularAttend_F40to44.KeyPress, NotConfirmTO_M30to34.KeyPress,
        NotConfirmTO_M25to29.KeyPress, NotConfirmTO_M20to24.KeyPress, NotConfirmTO_M15to19.KeyPress, NotConfirmTO_M10to14.KeyPress, NotConfirmTO_M5to9.KeyPress, NotConfirmTO_M1to4.KeyPress, NotConfirmTO_MLT1.KeyPress,
        NotConfirmTO_F40to44.KeyPress, NotConfirmTO_F50Plus.KeyPress, NotConfirmTO_F45to49.KeyPress, NotConfirmTO_F35to39.KeyPress, NotConfirmTO_F25to29.KeyPress, NotConfirmTO_F20to24.KeyPress, NotConfirmTO_F15to19.KeyPress, NotConfirmTO_F10to14.KeyPress, NotConfirmTO_F5to9.KeyPress, NotConfirmTO_F1to4.KeyPress, NotConfirmTO_FLT1.KeyPress,
        SelfTO_FLT1.KeyPress, ConfirmTO_M45to49.KeyPress, ConfirmTO_M40to44.KeyPress, UnknownCauseDeath_M30to34.KeyPress, UnknownCauseDeath_M25to29.KeyPress,
        OtherNaturalDeath_M50Plus.KeyPress, OtherNaturalDeath_M45to49.KeyPress, OtherNaturalDeath_M40to44.KeyPress, OtherNaturalDeath_M35to39.KeyPress, OtherNaturalDeath_M30to34.KeyPress, OtherNaturalDeath_M25to29.KeyPress, OtherNaturalDeath_M20to24.KeyPress, OtherNaturalDeath_M15to19.KeyPress, OtherNaturalDeath_M10to14.KeyPress, OtherNaturalDeath_M5to9.KeyPress, OtherNaturalDeath_M1to4.KeyPress,
        OtherInfectiousDeath_F30to34.KeyPress, OtherNaturalDeath_MLT1.KeyPress, OtherInfectiousDeath_F50Plus.KeyPress,
        OtherNaturalDeath_F50Plus.KeyPress, OtherNaturalDeath_F45to49.KeyPress, OtherNaturalDeath_F40to44.KeyPress, OtherNaturalDeath_F35to39.KeyPress, OtherNaturalDeath_F30to34.KeyPress, OtherNaturalDeath_F25to29.KeyPress, OtherNaturalDeath_F20to24.KeyPress, OtherNaturalDeath_F15to19.KeyPress, OtherNaturalDeath_F10to14.KeyPress, OtherNaturalDeath_F5to9.KeyPress, OtherNaturalDeath_F1to4.KeyPress, OtherNaturalDeath_FLT1.KeyPress,
        OtherDiseasesDeath_F15to19.KeyPress, OtherInfectiousDeath_F35to39.KeyPress, OtherDiseasesDeath_M45to49.KeyPress, OtherDiseasesDeath_M40to44.KeyPress, OtherDiseasesDeath_M35to39.KeyPress, OtherDiseasesDeath_M30to34.KeyPress, OtherDiseasesDeath_F45to49.KeyPress, OtherDiseasesDeath_F35to39.KeyPress, OtherDiseasesDeath_F30to34.KeyPress,
        OtherInfectiousDeath_M45to49.KeyPress, OtherInfectiousDeath_M40to44.KeyPress, OtherInfectiousDeath_M35to39.KeyPress, OtherInfectiousDeath_M30to34.KeyPress, OtherInfectiousDeath_F45to49.KeyPress, OtherInfectiousDeath_F40to44.KeyPress,
        CancerDeath_M45to49.KeyPress, CancerDeath_M40to44.KeyPress, CancerDeath_M35to39.KeyPress, UnknownCauseDeath_M10to14.KeyPress, UnknownCauseDeath_M5to9.KeyPress, UnknownCauseDeath_M1to4.KeyPress, UnknownCauseDeath_MLT1.KeyPress, OtherInfectiousDeath_M50Plus.KeyPress,
        UnknownCauseDeath_F50Plus.KeyPress, UnknownCauseDeath_F45to49.KeyPress, UnknownCauseDeath_F40to44.KeyPress, UnknownCauseDeath_F35to39.KeyPress, OtherInfectiousDeath_F20to24.KeyPress, UnknownCauseDeath_F30to34.KeyPress, UnknownCauseDeath_F25to29.KeyPress, UnknownCauseDeath_F20to24.KeyPress, UnknownCauseDeath_F15to19.KeyPress, UnknownCauseDeath_F10to14.KeyPress, UnknownCauseDeath_F5to9.KeyPress, UnknownCauseDeath_F1to4.KeyPress, UnknownCauseDeath_FLT1.KeyPress,
        OtherInfectiousDeath_F15to19.KeyPress, OtherDiseasesDeath_F40to44.KeyPress, UnknownCauseDeath_M20to24.KeyPress, UnknownCauseDeath_M15to19.KeyPress,
        NonNaturalDeath_M50Plus.KeyPress, NonNaturalDeath_M45to49.KeyPress, NonNaturalDeath_M40to44.KeyPress, NonNaturalDeath_M35to39.KeyPress, NonNaturalDeath_M30to34.KeyPress, NonNaturalDeath_M25to29.KeyPress, NonNaturalDeath_M20to24.KeyPress, NonNaturalDeath_M15to19.KeyPress, NonNaturalDeath_M10to14.KeyPress, NonNaturalDeath_M5to9.KeyPress, NonNaturalDeath_M1to4.KeyPress, NonNaturalDeath_MLT1.KeyPress,
        NonNaturalDeath_F50Plus.KeyPress, NonNaturalDeath_F45to49.KeyPress, NonNaturalDeath_F40to44.KeyPress, NonNaturalDeath_F35to39.KeyPress, NonNaturalDeath_F30to34.KeyPress, NonNaturalDeath_F25to29.KeyPress, NonNaturalDeath_F20to24.KeyPress, NonNaturalDeath_F15to19.KeyPress, NonNaturalDeath_F10to14.KeyPress, NonNaturalDeath_F1to4.KeyPress, NonNaturalDeath_FLT1.KeyPress, NonNaturalDeath_F5to9.KeyPress,
        OtherInfectiousDeath_F10to14.KeyPress
        ' Setting Handled to True makes Windows Forms drop the keystroke, so a key is kept only
        ' when TrapKey returns False. The character is passed as its numeric code.
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    ''' <summary>
    ''' Runs each time Panel1 is repainted, which Windows Forms does when the panel is resized,
    ''' uncovered or invalidated. The body is empty, so the panel shows only its default painting.
    ''' Any drawing added here would run on every repaint, so it should be cheap. It should draw
    ''' through e.Graphics, which is valid only for the length of this call.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' The Handles clause decides what raises this method, not its name. It runs on each
    ''' TextChanged of RegisteredAsNew_M1to4 and no other box. TextChanged fires both for typed
    ''' input and for text set from code, so anything added here would also run whenever the form
    ''' fills or clears that box. The same box is in the KeyPress filter above, but text assigned
    ''' from code never passes through that filter, so this event is the one place where every
    ''' change of its text would be seen. The body is empty.
    ''' </summary>
    Private Sub F1to4N_19_TextChanged(sender As Object, e As EventArgs) Handles RegisteredAsNew_M1to4.TextChanged

    End Sub

    ''' <summary>
    ''' Tied by its Handles clause to vPE005 alone. It fires for every change of that box's text,
    ''' whether typed or assigned from code. vPE005 is also covered by the KeyPress filter above,
    ''' which acts only on keystrokes, so this event is the point at which any change of value,
    ''' however it arrived, could be checked or passed on. The body is empty, so a change to vPE005
    ''' currently has no further effect.
    ''' </summary>
    Private Sub vPE005_TextChanged(sender As Object, e As EventArgs) Handles vPE005.TextChanged

    End Sub

    ''' <summary>
    ''' The print button always passes TableLayoutPanel2, whichever tab is currently selected.
    ''' </summary>
    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        ' The arguments are the panel, two offsets of -10, and the panel's size plus 5 in each
        ' direction. For example, an 800 x 600 panel is passed as 805 x 605 with both offsets at
        ' -10.
        cmdPrintPage1(TableLayoutPanel2, -10, -10, TableLayoutPanel2.Width + 5, TableLayoutPanel2.Height + 5)
    End Sub

    ''' <summary>
    ''' TabControl raises Click when a tab header is clicked with the mouse. A tab change made with
    ''' the keyboard or from code does not raise it. That is why the swap of the period box belongs
    ''' in SelectedIndexChanged below and not here: only that event covers every way the selected
    ''' tab can change. The body is empty, so a click does nothing beyond selecting the tab.
    ''' </summary>
    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click

    End Sub

    ''' <summary>
    ''' This declaration has no Handles clause, so it is not attached to the form's Load event and
    ''' does not run just because the form opens. Its body is empty in any case. Startup work placed
    ''' here would need a Handles MyBase.Load clause, or an explicit AddHandler, before it could
    ''' take effect.
    ''' </summary>
    Private Sub frmPE_Load(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' A double click on the tab strip first delivers a single Click, and the first press may
    ''' already have selected a new tab and raised SelectedIndexChanged. Only then is DoubleClick
    ''' raised. Any code added here therefore sees the tab that was just selected, with the period
    ''' box already swapped for it. The body is empty.
    ''' </summary>
    Private Sub TabControl1_DoubleClick(sender As Object, e As EventArgs) Handles TabControl1.DoubleClick

    End Sub
    ''' <summary>
    ''' Swaps the period box between the monthly and quarterly lists as the tab changes. The choice
    ''' on the list being left is saved, and the choice last saved for the list being loaded is
    ''' restored.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tabs are matched by their Name strings, so renaming either tab page in the designer
        ' sends it to the quarterly branch. Any tab other than these two gets the quarterly list.
        If TabControl1.SelectedTab.Name = "NewPE" Or TabControl1.SelectedTab.Name = "OldPE" Then
            ' Moving between the two monthly tabs keeps the monthly list and its current choice.
            If PreviousSelectedTab <> "NewPE" And PreviousSelectedTab <> "OldPE" Then
            ' The text showing at this point is stored as the quarterly choice before the list is
            ' refilled. It is read first because refilling the items may change what the box
            ' shows.
            ComboQuarterValue = ComboQuater.Text
            ' The fill runs before the saved text is applied, so the restored value is set against
            ' the monthly items rather than the quarterly ones.
            FillComboboxPeriodMonthly(ComboQuater)
            ' On the first switch ComboMonthValue is still Nothing, so no earlier monthly choice
            ' exists to put back.
            ComboQuater.Text = ComboMonthValue
            End If
        Else
            ' Mirror of the monthly branch. The text showing now is stored as the monthly choice
            ' before the quarterly items replace it.
            ComboMonthValue = ComboQuater.Text
            ' This branch does not look at PreviousSelectedTab, unlike the monthly branch, so the
            ' quarterly fill runs on every change to a tab not named NewPE or OldPE, whichever tab
            ' was left. The combo box itself is passed, so the fill replaces the items of the same
            ' ComboQuater whose text was just saved and is set again on the next line. The saved
            ' value is therefore read before the items change and written back only after they are
            ' in place.
            FillComboboxPeriodQuarterly(ComboQuater)
            ' Applied after the quarterly fill for the same reason as above. If no monthly tab has
            ' been visited yet, ComboQuarterValue is still Nothing.
            ComboQuater.Text = ComboQuarterValue
        End If
        ' The tab name is recorded only after both branches have run, so the test in the monthly
        ' branch always compares against the tab being left, not the tab being entered. Recording
        ' it earlier would make that test see NewPE or OldPE on every monthly switch, and the
        ' monthly fill would never run. Trace: from a tab named Q, selecting OldPE finds Q, which
        ' is neither monthly name, so the monthly list is filled and Q's text is saved. Selecting
        ' NewPE next finds OldPE, so the list and its choice are kept. If PreviousSelectedTab is
        ' Nothing, VB string comparison treats it as an empty string, so it differs from both
        ' names and the fill runs.
        PreviousSelectedTab = TabControl1.SelectedTab.Name
    End Sub

End Class
