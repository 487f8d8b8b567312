' Stand-in for the code lists of the s2industries.ZUGFeRD e-invoice library (only the values XRechnung.exe uses).
Namespace s2industries.ZUGFeRD
    Public Enum CountryCodes
        DE
        AT
        FR
        IT
        ES
        BE
        NL
        LU
        PT
        IE
        GR
        FI
        DK
        SE
        NO
        CH
        ''' <summary>
        ''' Named IS_ because Is is a Visual Basic keyword; Partei in InvoiceDescriptor trims the
        ''' underscore, so CountryID still gets IS.
        ''' </summary>
        IS_
        LI
        MT
        CY
        EE
        LV
        LT
        PL
        CZ
        SK
        HU
        SI
        HR
        RO
        BG
        AL
        MK
        RS
        [ME]
        BA
        MD
        UA
        BY
        RU
        TR
        GB
    End Enum
    Public Enum CurrencyCodes
        EUR
    End Enum
    Public Enum InvoiceType
        Invoice = 380
    End Enum
    Public Enum TaxRegistrationSchemeID
        FC
        VA
    End Enum
    Public Enum ElectronicAddressSchemeIdentifiers
        EM
    End Enum
    Public Enum PaymentMeansTypeCodes
        PaymentToBankAccount = 42
    End Enum
    Public Enum QuantityCodes
        C62
    End Enum
    Public Enum TaxTypes
        VAT
    End Enum
    Public Enum TaxCategoryCodes
        S
        Z
    End Enum
    Public Enum ZUGFeRDVersion
        Version22
    End Enum
    Public Enum Profile
        XRechnung
    End Enum
End Namespace
