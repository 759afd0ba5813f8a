Public Class GetDBData

    ''' <summary>
    ''' One member per measurement whose unit My.Settings keeps.
    ''' </summary>
    Public Enum MeasureType
        BG
        BP
        Height
        Weight
        Thermo
        CHOL
        Glucose
        UA
        Ketone
        Lactate
        HCT
        Hb
    End Enum

End Class
