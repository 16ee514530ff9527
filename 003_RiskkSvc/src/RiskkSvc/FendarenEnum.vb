Namespace RiskkSvc

''' <summary>
''' Codes the service compares with database columns, settings and stored-procedure arguments. Each
''' value is the number those columns and procedures hold for it.
''' </summary>
Module FendarenEnum

    ' Valuation run type: 1 values the cycle's business date (start/end of day), 2 revalues history.
    Public Enum enmValuationType
        VT_Daily = 1
        VT_Monthend = 2
    End Enum

    Public Enum EnuValuationType
        CurrentValuation = 1
    End Enum

    ' Date-type flag handed to the price and exchange-rate check procedures.
    Public Enum EnuValDateType
        HistoricalDate = 0
        CurrentDate = 1
    End Enum

    ' Override of the setting ValuationPriceERateMethod: 0 keeps the setting, 1 strict, 2 last available.
    Public Enum EnuOverrideValuationExchangeMethod
        NoOverride = 0
        SingleExchangeRate = 1
        DoubleExchangeRate = 2
    End Enum

    ' Price/exchange-rate method handed to the price check procedures.
    Public Enum EnuSecurityValuationDecision
        UseLastAvailablePriceGiveWarning = 2
        UseLastAvailablePriceGenerateError = 3
    End Enum

    ' Values of the setting ValuationPriceERateMethod.
    Public Enum enmOvrValuationPriceERateMethod
        VP_Strict = 1
        VP_Lastest_Date_Available = 2
    End Enum

    Public Enum enmPriceERateMethod
        PEM_Latest_Date_Available = 2
        PEM_Strict = 3
    End Enum

    Public Enum enmPriceType
        PT_History = 0
        PT_Closing = 1
    End Enum

    ' BoAAAUPricingTrn.UPMethod.
    Public Enum EnumUPMethod
        UP_MASTER_FEEDER_BOND = 2
        UP_SPV_CONTRACT = 4
    End Enum

    ' UnitPricingFlag of the manual journals unit pricing posts; reopening a fund clears both.
    Public Enum EnumJournalType
        Journal_Voucher = 1
        Reversal_Of_Prev_JV = 9
    End Enum

    Public Enum EnumExchgRateSourceIDFX
        UnitPricing = 3
    End Enum

    ' aaDORDAVIOFundSdf.UPMultiClassType.
    Public Enum UPMultiClassType
        None = 0
        UPMCT1 = 1
        UPMCT2 = 2
        UPMCT3 = 3
        UPMCT4 = 4
        UPMCT5 = 5
        UPMCT6 = 6
    End Enum

    ' BoAAAUPricingTrn.UPMethod by multi-class type: none 1, types 1-2 3, types 3 and 6 2, types 4-5 4.
    Public Enum UnitPricingMethodType
        Normal = 1
        UPMCT3 = 2
        UPMCT1 = 3
        UPMCT4 = 4
    End Enum

    Public Enum CommonFunctionOption
        No = 0
        Yes = 1
    End Enum

    ' Inactive flag of the static-data tables.
    Public Enum FendarenRecordStatus
        Live = 0
    End Enum

    Public Enum enmWeekDaySearchDirection
        SerachDirection_Forward = 1
    End Enum

    Public Enum BooleanType
        IsFalse = 0
        IsTrue = 1
    End Enum

    ' BoDORDAVIOPositionTrn.qTranMethod.
    Public Enum TransactionMethod
        Normal = 0
    End Enum

    ' BoDORDAVIOPositionTrn.SettFlag: 1 once settlement has run (-1 needs none).
    Public Enum SettlementStatus
        Unsettle = 0
        Settle = 1
    End Enum

    ' BoDORDAVIOPositionTrn.ReversalFlag.
    Public Enum ReversalStatus
        Normal = 0
    End Enum

    ' BoDORDAVIOPositionTrn.CrossTrade.
    Public Enum CrossTrade
        No = 0
    End Enum

    ' BoDORDAVIOProcessLog.Type.
    Public Enum e_LogType
        Information = 0
    End Enum

End Module

End Namespace
