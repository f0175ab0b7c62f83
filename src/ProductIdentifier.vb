''' <summary>
''' The product numbers that the links of DownloadProductForm hold in their Tag.
''' </summary>
Public Enum ProductIdentifier
    MSR = 13
    AFM = 15
    MSRP = 21
    TTM = 23
    SMP = 24
    AMC = 25
    DMCP = 30
    DAP = 31
    TS = 32
End Enum
