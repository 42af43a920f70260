''' <summary>
''' Calculation mode of the engine, as Helper.GetCalcMode returns it. Only one mode exists.
''' </summary>
Friend Enum CalcMode
    Modus0 = 0
End Enum
