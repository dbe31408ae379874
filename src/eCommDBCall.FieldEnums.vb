' Declares two private enumerations nested in eCommDBCall, which give named Integer constants to
' the class's other partial files. Neither enum sets explicit values, so each member's number is
' its position counted from zero. Inserting, deleting or reordering a member renumbers every
' member after it. Both enums are Private, so only code inside eCommDBCall can name them. Several
' String_Types names match Employee properties, but nothing here ties a member to a property.
Partial Public Class eCommDBCall

    ''' <summary>
    ''' As Integer fixes the underlying type. The 452 members run from 0 to 451, which is well
    ''' inside the Integer range, and CInt on any member gives its zero-based position.
    ''' </summary>
    Private Enum String_Types As Integer
        ''' <summary>
        ''' This is the first member, so eCar_DPhone = 0 and eCar_Powers = 1. The order is neither
        ''' alphabetical nor grouped by prefix, so the only way to find a member's value is to count
        ''' its position.
        ''' </summary>
        eCar_DPhone
        eCar_Powers
        eCar_SerialNumber
        ''' <summary>
        ''' eCar_UserN = 3 and eCar_Posi, further down, = 333. They share names with Employee
        ''' properties, but their numbers follow from their place in this list, not from any order
        ''' in Employee.
        ''' </summary>
        eCar_UserN
        eCar_DKC
        eCar_GKC
        eCar_ShuiL
        eCar_GLDD
        eCar_GYS
        eCar_SHR
        eCar_BM
        eCar_GSXZ
        eCar_LY
        eCar_ZYYW
        eCar_ZCZJ
        eCar_YHZH
        eCar_XYDJ
        eCar_XZBM
        eCar_XCLXSJ
        eCar_WebSite
        eCar_SH
        eCar_KYSJ
        eCar_KHYH
        eCar_HY
        eCar_GSGM
        eCar_FR
        eCar_JLSJ
        eCar_CPLX
        eCar_CPMC
        eCar_GuiG
        eCar_JLDW
        ''' <summary>
        ''' Numbered suffixes do not follow the order of values: eCar_Price2 = 31 and eCar_Price3 =
        ''' 32, while eCar_Price1 comes later at 74 and eCar_Price at 390.
        ''' </summary>
        eCar_Price2
        eCar_Price3
        eCar_Price4
        eCar_TXM
        eCar_DD
        eCar_HYBH
        eCar_TCR
        eCar_HYMC
        eCar_SM
        eCar_KF
        eCar_TCL
        eCar_ZL
        eCar_DWMC
        eCar_ZW
        eCar_LXFS
        eCar_XWFW
        eCar_QQ
        eCar_XZ
        eCar_yea
        eCar_CusName
        eCar_JE
        eCar_mo
        eCar_da
        eCar_ZKL
        eCar_ZHYE
        eCar_MM
        eCar_SJ
        eCar_BXBAH
        eCar_we
        eCar_JASJ
        eCar_TBJE1
        eCar_LKR
        eCar_LKSJ
        eCar_LKSJ1
        eCar_PKSJ
        eCar_BH1
        eCar_SYR
        eCar_JHJ
        eCar_SumFee1
        eCar_JSumFee
        eCar_GSF
        eCar_MRZHID
        eCar_ZKSM
        eCar_Price1
        eCar_LSJ
        eCar_DJJ
        eCar_GJJ
        eCar_TZSJ
        eCar_JHDJ
        eCar_THSJ
        eCar_FPBH
        eCar_SKFS
        eCar_JHSumFee
        eCar_SJDJ
        eCar_SJSL
        eCar_SJSumFee
        eCar_DDBH
        eCar_CPLXID
        eCar_FacID
        eCar_pp
        eCar_XL
        eCar_lxmc
        eCar_FAC
        eCar_JHSL
        eCar_JXType
        eCar_JQXBDH
        eCar_JTBJZSJ
        eCar_XFFS
        eCar_JTBSJ
        eCar_NJSJ
        eCar_Phone3
        eCar_QYDM1
        eCar_SFZH
        eCar_STBJZSJ
        eCar_STBSJ
        eCar_SYXBDH
        eCar_CK
        eCar_YSSJ
        eCar_WXBYID
        eCar_Dealer
        eCar_SL
        eCar_Descri2
        eCar_Descri3
        eCar_Employee4
        eCar_Employee3
        eCar_JF2
        eCar_JHDate
        eCar_JPrice
        eCar_KCJHSL
        eCar_LBJType
        eCar_PDDate
        eCar_PDSYSL
        eCar_XPrice
        eCar_Employee1
        eCar_Employee2
        eCar_EJWHJZSJ
        eCar_EJWHSJ
        eCar_DKSJ
        eCar_DKJZSJ
        eCar_CLLB
        eCar_CDJSJ
        eCar_CCDD
        eCar_CCLC
        eCar_FWNR
        eCar_BXDLGS
        eCar_SPYJ
        eCar_CXSJ
        eCar_Descri1
        eCar_FHDD
        eCar_FHSJ
        eCar_FWCPH
        eCar_FWRY
        eCar_TSSJ
        eCar_TSYG
        eCar_BXGS
        eCar_BJBH
        eCar_LPCLJE
        eCar_LPJSSJ
        eCar_LPSJ
        eCar_PFJE
        eCar_PKSYR
        eCar_SGWXNR
        eCar_ZFPKSJ
        eCar_CusBH
        eCar_FKJE
        eCar_FKQK
        eCar_SKQK
        eCar_SKSJ
        eCar_SSJE
        eCar_TBJE
        eCar_TBNR
        eCar_TBSJ
        eCar_YWY
        eCar_FKFS
        eCar_BBXR
        eCar_ZJH
        eCar_CPH
        eCar_SYBDH1
        eCar_SYBDH2
        eCar_SYBDH3
        eCar_SYBDH4
        eCar_JQBDH1
        eCar_JQBDH2
        eCar_JQBDH3
        eCar_JQBDH4
        eCar_STBSJ1
        eCar_STBSJ2
        eCar_STBSJ3
        eCar_STBSJ4
        eCar_SJZSJ1
        eCar_SJZSJ2
        eCar_SJZSJ3
        eCar_SJZSJ4
        eCar_JTBSJ1
        eCar_JTBSJ2
        eCar_JTBSJ3
        eCar_JTBSJ4
        eCar_JJZSJ1
        eCar_JJZSJ2
        eCar_JJZSJ3
        eCar_JJZSJ4
        eCar_BADH
        eCar_DLGS
        eCar_XianZhong
        eCar_JFFS
        eCar_SYXZ
        eCar_QYDM
        eCar_YXSJ
        eCar_CCH
        eCar_Phone2
        eCar_YZBM
        eCar_LXR
        eCar_CLCQ
        eCar_YYZSJ
        eCar_YYZJZSJ
        eCar_bxid
        eCar_BH
        eCar_yf
        eCar_YLSJ
        eCar_FWXM
        eCar_zhl
        eCar_JF
        eCar_qx
        eCar_jf1
        eCar_TSNR
        eCar_CJH
        eCar_FDJH
        eCar_TBGS
        eCar_XXMS
        eCar_CLJG
        eCar_YLJZSJ
        eCar_LXID
        eCar_ZongE1
        eCar_lx
        eCar_CCSJ
        eCar_CCJZSJ
        eCar_jhsj
        eCar_dw
        eCar_RHSJ
        eCar_kssj
        eCar_JSSJ
        eCar_NSSJ
        eCar_jlfs
        eCar_XQAH
        eCar_lzsj
        eCar_Birthdate
        eCar_zjcx
        eCar_txfs
        eCar_SSFB
        eCar_hname
        eCar_CNJSJ
        eCar_CJZSJ
        eCar_LQSJ
        eCar_lqJZSJ
        eCar_BXSJ
        eCar_BXJZSJ
        eCar_zq
        eCar_fk
        eCar_FKSJ
        eCar_YSBH
        eCar_WLDW
        eCar_YfBH
        eCar_MC
        eCar_ZH
        eCar_ye
        eCar_ZHLXR
        eCar_ZHPhone
        eCar_SHPhone
        eCar_ShuLiang
        eCar_JSTime
        eCar_FixFee
        eCar_SKR
        eCar_ZNJ
        eCar_SLSJ
        eCar_QFJE
        eCar_Ass
        eCar_clf
        eCar_drivertc
        eCar_CompleteTime
        eCar_jhtime
        eCar_jkje
        eCar_lqf
        eCar_PCD
        eCar_sjsr
        eCar_ywsr
        eCar_yxgl
        eCar_yygl
        eCar_Employee
        eCar_SHDD
        eCar_SHLXR
        eCar_SHSJ
        eCar_YWTC
        eCar_YFJE
        eCar_TJ
        eCar_Weight
        eCar_GoodsName
        eCar_DJ
        eCar_Customer
        eCar_ZHSJ
        eCar_SHDW
        eCar_ZHDD
        eCar_YWBH
        eCar_shenhe
        eCar_CityStart
        eCar_CityEnd
        eCar_CoverCity
        eCar_LineTime
        eCar_LineName
        eCar_GKName
        eCar_MyType
        eCar_CityName
        eCar_GKNumber
        eCar_ProvinceID
        eCar_Account
        eCar_ProvinceName
        eCar_MType
        eCar_YingYunZheng
        eCar_CType
        eCar_AskModal
        eCar_Reson
        eCar_PositionTo
        eCar_PositionNow
        eCar_FixTypeName
        eCar_FeeFix
        eCar_otherfee
        eCar_OtherFeeName
        eCar_FixTypeID
        eCar_FixNameID
        eCar_FittingsItemID
        eCar_RepairShopID
        eCar_YuDingNumber
        eCar_Position2
        eCar_Driver
        eCar_EmployeeName1
        eCar_VehicleID
        eCar_RShopName
        eCar_OilTypeID
        eCar_Fee
        eCar_DatePut
        eCar_GasID
        eCar_OilID
        eCar_SafetyTypeID
        eCar_Posi
        eCar_RShop
        eCar_BodyID
        eCar_FeeYuJi
        eCar_EType
        eCar_Tag
        eCar_Degreen
        eCar_Logo
        eCar_SumFee
        eCar_PMiaoShu
        eCar_PawnName
        eCar_FGLS
        eCar_MoID
        eCar_TFee
        eCar_HireModal
        eCar_FYL
        eCar_BaoDanID
        eCar_HireFee
        eCar_FixName
        eCar_CheSunFee
        eCar_FitVehicle
        eCar_DriverFee
        eCar_Reason
        eCar_CGLS
        eCar_oilfee
        eCar_CYL
        eCar_PactID
        eCar_Pawn
        eCar_HourPaiy
        eCar_VehicleItemID
        eCar_SafetyID
        eCar_Discount
        eCar_VLossLevel
        eCar_customerID
        eCar_PLossLevel
        eCar_EmployeeID
        eCar_VLossMoney
        eCar_PLossMoney
        eCar_Damage
        eCar_CountSlant
        eCar_HappenDate
        eCar_DFee
        eCar_PoliceSlant
        eCar_Charter
        eCar_CustomerNumber
        eCar_PutDate
        eCar_Quentity
        eCar_Standard
        eCar_ZongE
        ''' <summary>
        ''' eCar_Descriptio (382) and eCar_Description (383) are distinct members, as are
        ''' eCar_Descri (386) and eCar_Descr (393). Choosing the wrong near-spelling still compiles
        ''' and yields a different number.
        ''' </summary>
        eCar_Descriptio
        eCar_Description
        eCar_SafetyTypeName
        eCar_SafetyName
        eCar_Descri
        eCar_Fax
        eCar_Site
        eCar_FittingsTypeName
        eCar_Price
        eCar_DateOffYJ
        eCar_OilName
        eCar_Descr
        eCar_FittingsName
        eCar_OilTypeName
        eCar_GasName
        eCar_Age
        eCar_VeID
        eCar_License
        eCar_EmployeeName
        eCar_ID
        eCar_CustomerCode
        eCar_CustomerName
        ''' <summary>
        ''' eCar_Licence (404) and eCar_License (399) are separate members with different values.
        ''' Code that uses one spelling will not match a value produced with the other.
        ''' </summary>
        eCar_Licence
        ''' <summary>
        ''' Visual Basic identifiers ignore case, so eCar_card is the same name as eCar_Card. Adding
        ''' a member that differs from an existing one only in case, such as eCar_Card, fails as a
        ''' duplicate declaration.
        ''' </summary>
        eCar_card
        eCar_Contract
        eCar_RepairshopName
        eCar_Phone
        eCar_LoginName
        eCar_Password
        eCar_Manfacturer
        eCar_CategoryName
        eCar_VehicleTypeName
        eCar_VehicleName
        eCar_VehicleItemName
        eCar_DatePurchased
        eCar_PurchasePrice
        eCar_DailyHireCharge
        eCar_MonthHireCharge
        eCar_WeekHireCharge
        eCar_Address
        eCar_Phone1
        eCar_Email
        eCar_Sale
        eCar_Contact
        eCar_Status
        eCar_Color
        eCar_Number
        eCar_DateOff
        eCar_DateOffYuJu
        eCar_DateOn
        eCar_OrderStatusName
        eCar_OrderDate
        eCar_Deposit
        eCar_Limit
        eCar_UnitPaiy
        eCar_PyTime
        eCar_Sex
        eCar_DealerName
        eCar_CarSaleName
        eCar_PostID
        eCar_Delegate
        eCar_MyBank
        eCar_BankNumber
        eCar_CLQK
        eCar_CXDD
        eCar_KHYJ
        eCar_FWCP
        eCar_CCD
        eCar_VehicleTypeID
        ''' <summary>
        ''' This is the last member, eCar_fzr = 451, giving 452 members in all. New members added
        ''' after it leave every existing value unchanged.
        ''' </summary>
        eCar_fzr


    End Enum

    ' Field lengths passed to CorrectStringSyntax by the purchasing readers of eCommDBCall.PurchaseRequests.vb.
    Private Enum BEfieldLenth
        ''' <summary>
        ''' Members carry no explicit values, so pkCGSQID = 0, pkCGSQNRID = 1 and feBH = 2. The
        ''' Integer each member stands for is its position in this list.
        ''' </summary>
        pkCGSQID
        pkCGSQNRID
        feBH
        feBM
        feCK
        feDateOn
        feDescri
        feEmployee
        feGuiG
        feJLDW
        feLX
        feMC
        feSL
        ''' <summary>
        ''' feStatus is the fourteenth member, with value 13. The underlying type defaults to
        ''' Integer because none is declared. The fe members are listed alphabetically after the two
        ''' pk members, so inserting a new name in alphabetical order shifts the value of every
        ''' member after it.
        ''' </summary>
        feStatus
    End Enum

End Class 'eCommDBCall
