''' <summary>
''' Builds a new IDataset from the input field collection. Each property is read through ValueDef
''' under an I_ key, one key per property, with no calculation or checking. The fields are grouped
''' as shared base settings, two parallel groups suffixed 1 and 2, series and bypass selections, and
''' plate and bypass sizes. Nothing is kept in the class between calls.
''' </summary>
Friend Class DataGet

    ''' <summary>
    ''' A new dataset is created on every call, so repeated calls give separate objects and the
    ''' caller owns each one.
    ''' </summary>
    Public Shared Function GSExchangerData(ByVal oInp As SFields) As IDataset
        Dim oData As New IDataset
        ' Each key is the property name with an underscore after the leading I. For example,
        ' IBaseSea reads I_BaseSea. Nothing links the two, so renaming a property means editing
        ' its key string here as well.
        oData.IBaseSea = oInp.ValueDef("I_BaseSea", 0.0)
        oData.IBaseMode = oInp.ValueDef("I_BaseMode", 0)
        ' 1.2 is the only nonzero literal passed in this method. Every other field gets 0, 0.0 or
        ' an empty string.
        oData.IBaseDens = oInp.ValueDef("I_BaseDens", 1.2)
        oData.IBaseBar = oInp.ValueDef("I_BaseBar", 0.0)
        oData.IActive1 = oInp.ValueDef("I_Active1", 0)
        oData.IAirflowZL1 = oInp.ValueDef("I_AirflowZL1", 0.0)
        oData.IAirflowAL1 = oInp.ValueDef("I_AirflowAL1", 0.0)
        oData.IAirmassZL1 = oInp.ValueDef("I_AirmassZL1", 0.0)
        oData.IAirmassAL1 = oInp.ValueDef("I_AirmassAL1", 0.0)
        oData.IAirTleZL1 = oInp.ValueDef("I_AirTleZL1", 0.0)
        oData.IAirRfeZL1 = oInp.ValueDef("I_AirRfeZL1", 0.0)
        oData.IAirTleAL1 = oInp.ValueDef("I_AirTleAL1", 0.0)
        oData.IAirRfeAL1 = oInp.ValueDef("I_AirRfeAL1", 0.0)
        oData.IEtaZL1 = oInp.ValueDef("I_EtaZL1", 0.0)
        oData.IAirPaZL1 = oInp.ValueDef("I_AirPaZL1", 0.0)
        oData.IAirPaAL1 = oInp.ValueDef("I_AirPaAL1", 0.0)

        ' This group repeats the first one field for field with suffix 2. DataPut writes output
        ' groups for both suffixes.
        oData.IActive2 = oInp.ValueDef("I_Active2", 0)
        oData.IAirflowZL2 = oInp.ValueDef("I_AirflowZL2", 0.0)
        oData.IAirflowAL2 = oInp.ValueDef("I_AirflowAL2", 0.0)
        oData.IAirmassZL2 = oInp.ValueDef("I_AirmassZL2", 0.0)
        oData.IAirmassAL2 = oInp.ValueDef("I_AirmassAL2", 0.0)
        oData.IAirTleZL2 = oInp.ValueDef("I_AirTleZL2", 0.0)
        oData.IAirRfeZL2 = oInp.ValueDef("I_AirRfeZL2", 0.0)
        oData.IAirTleAL2 = oInp.ValueDef("I_AirTleAL2", 0.0)
        oData.IAirRfeAL2 = oInp.ValueDef("I_AirRfeAL2", 0.0)
        oData.IEtaZL2 = oInp.ValueDef("I_EtaZL2", 0.0)
        oData.IAirPaZL2 = oInp.ValueDef("I_AirPaZL2", 0.0)
        oData.IAirPaAL2 = oInp.ValueDef("I_AirPaAL2", 0.0)

        ' ISerie is the only text field read here, and its second argument is an empty string.
        oData.ISerie = oInp.ValueDef("I_Serie", "")
        oData.IBypass = oInp.ValueDef("I_Bypass", 0)

        oData.IPTQta = oInp.ValueDef("I_PTQta", 0)
        oData.IMatPlate = oInp.ValueDef("I_MatPlate", 0)
        oData.IMatFra = oInp.ValueDef("I_MatFra", 0)
        oData.IPTSize = oInp.ValueDef("I_PTSize", 0)
        oData.IPTLen = oInp.ValueDef("I_PTLen", 0.0)

        oData.IBypDmp = oInp.ValueDef("I_BypDmp", 0)
        oData.IBypWidth = oInp.ValueDef("I_BypWidth", 0.0)
        oData.IBypVelo = oInp.ValueDef("I_BypVelo", 0.0)

        Return oData
    End Function

    End Class
