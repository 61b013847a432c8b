''' <summary>
''' Enumerations shared by the forms and ZenteviaCommon.
''' </summary>
Public Module GlobalDeclarations

    ''' <summary>
    ''' Radio series: member n is series code n (MST_SERIES.SERIES_CD, the Key of a cmbSeries item,
    ''' T_PATH.Series).
    ''' </summary>
    Public Enum E_SERIES
        E_ZENTEVIA = 0
        E_ZENTEVIA_PLUS = 1
        E_ZENTEVIA_Mx = 2
        E_ZENTEVIA_NEO = 3
        E_ZENTEVIA_NEO_COMPACT = 4
        E_ZENTEVIA_NEO_HP = 5
        E_ZENTEVIA_NEO_HP_AMR = 6
        E_iZENTEVIA = 7
        E_eZENTEVIA = 8
        E_iZENTEVIA_SX = 9
        E_iZENTEVIA_EX = 10
        E_iZENTEVIA_AX = 11
        E_iZENTEVIA_iX = 12
        E_iZENTEVIA_VR = 13
    End Enum

    ''' <summary>
    ''' Where the user is moving when GLB_Data_Save asks to save first (its intMove); 0 is a plain
    ''' save.
    ''' </summary>
    Public Enum ePreservationBasis
        LaterRecords = 1
        PreviousRecord = 2
        NewPath = 3
        SelectingPath = 4
    End Enum
End Module
