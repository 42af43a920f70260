''' <summary>
''' Copies results out of an IDataset into the field collection under O_ keys. GSExchangerData first
''' copies two input keys to output keys inside the same collection. It then writes two parallel
''' groups suffixed 1 and 2, followed by series, sizing, weight, price, status and error fields and
''' a few short groups. FillErpData writes eight further keys that GSExchangerData never touches, so
''' a caller that needs both sets must call both methods. Neither method reads any key the other
''' writes, so the order of the two calls does not change the result.
''' </summary>
Friend Class DataPut

    ''' <summary>
    ''' Only assigns values. It reads nothing from oFields except the two I_ keys on the first
    ''' lines, and it leaves the dataset unchanged.
    ''' </summary>
    Public Shared Sub GSExchangerData(ByVal oData As IDataset, ByVal oFields As SFields)
        ' Family and product come straight from the I_ keys in oFields, not from the dataset,
        ' because DataGet never reads these two keys into it.
        oFields.Value("O_Family") = oFields.Value("I_Family")
        oFields.Value("O_Product") = oFields.Value("I_Product")
        ' Each O_ key is normally the property name with an underscore after the leading O. For
        ' example, OAirflowZL1 goes to O_AirflowZL1. The few exceptions are noted where they
        ' occur.
        oFields.Value("O_AirflowZL1") = oData.OAirflowZL1
        oFields.Value("O_AirflowAL1") = oData.OAirflowAL1
        oFields.Value("O_AirmassZL1") = oData.OAirmassZL1
        oFields.Value("O_AirmassAL1") = oData.OAirmassAL1
        oFields.Value("O_BaseSpwZL1") = oData.OBaseSpwZL1
        oFields.Value("O_BaseSpwAL1") = oData.OBaseSpwAL1
        oFields.Value("O_AirTleZL1") = oData.OAirTleZL1
        oFields.Value("O_AirRfeZL1") = oData.OAirRfeZL1
        oFields.Value("O_AirXgeZL1") = oData.OAirXgeZL1
        oFields.Value("O_AirEneZL1") = oData.OAirEneZL1
        oFields.Value("O_AirTleAL1") = oData.OAirTleAL1
        oFields.Value("O_AirRfeAL1") = oData.OAirRfeAL1
        oFields.Value("O_AirXgeAL1") = oData.OAirXgeAL1
        oFields.Value("O_AirEneAL1") = oData.OAirEneAL1
        oFields.Value("O_AirTlaZL1") = oData.OAirTlaZL1
        oFields.Value("O_AirTlaAL1") = oData.OAirTlaAL1
        oFields.Value("O_AirRfaZL1") = oData.OAirRfaZL1
        oFields.Value("O_AirXgaZL1") = oData.OAirXgaZL1
        oFields.Value("O_AirEnaZL1") = oData.OAirEnaZL1
        oFields.Value("O_AirRfaAL1") = oData.OAirRfaAL1
        oFields.Value("O_AirXgaAL1") = oData.OAirXgaAL1
        oFields.Value("O_AirEnaAL1") = oData.OAirEnaAL1

        oFields.Value("O_DpatZL1") = oData.ODpatZL1
        oFields.Value("O_DpatAL1") = oData.ODpatAL1
        oFields.Value("O_VeloZL1") = oData.OVeloZL1
        oFields.Value("O_VeloAL1") = oData.OVeloAL1
        oFields.Value("O_EtatZL1") = oData.OEtatZL1
        oFields.Value("O_EtatAL1") = oData.OEtatAL1
        oFields.Value("O_EtafZL1") = oData.OEtafZL1
        oFields.Value("O_EtafAL1") = oData.OEtafAL1
        oFields.Value("O_DpafZL1") = oData.ODpafZL1
        oFields.Value("O_DpafAL1") = oData.ODpafAL1
        oFields.Value("O_PSenZL1") = oData.OPSenZL1
        oFields.Value("O_PLatZL1") = oData.OPLatZL1
        oFields.Value("O_PTotZL1") = oData.OPTotZL1
        ' O_AirTfrz1 exists only for group 1. Group 2 writes no matching key, so the groups are
        ' not fully symmetric.
        oFields.Value("O_AirTfrz1") = oData.OAirTfrz1
        oFields.Value("O_PSenAL1") = oData.OPSenAL1
        oFields.Value("O_PLatAL1") = oData.OPLatAL1
        oFields.Value("O_PTotAL1") = oData.OPTotAL1
        oFields.Value("O_Water1") = oData.OWater1
        oFields.Value("O_WaterM1") = oData.OWaterM1
        ' Here the key drops the ZL part of the property name: OBypVelZL1 goes to O_BypVel1 and
        ' OBypDpaZL1 goes to O_BypDpa1. The same pattern holds for the group 2 lines below.
        oFields.Value("O_BypVel1") = oData.OBypVelZL1
        oFields.Value("O_BypDpa1") = oData.OBypDpaZL1

        ' Group 2 mirrors group 1 key for key, apart from the absent O_AirTfrz2.
        oFields.Value("O_AirflowZL2") = oData.OAirflowZL2
        oFields.Value("O_AirflowAL2") = oData.OAirflowAL2
        oFields.Value("O_AirmassZL2") = oData.OAirmassZL2
        oFields.Value("O_AirmassAL2") = oData.OAirmassAL2
        oFields.Value("O_BaseSpwZL2") = oData.OBaseSpwZL2
        oFields.Value("O_BaseSpwAL2") = oData.OBaseSpwAL2
        oFields.Value("O_AirTleZL2") = oData.OAirTleZL2
        oFields.Value("O_AirRfeZL2") = oData.OAirRfeZL2
        oFields.Value("O_AirXgeZL2") = oData.OAirXgeZL2
        oFields.Value("O_AirEneZL2") = oData.OAirEneZL2
        oFields.Value("O_AirTleAL2") = oData.OAirTleAL2
        oFields.Value("O_AirRfeAL2") = oData.OAirRfeAL2
        oFields.Value("O_AirXgeAL2") = oData.OAirXgeAL2
        oFields.Value("O_AirEneAL2") = oData.OAirEneAL2
        oFields.Value("O_AirTlaZL2") = oData.OAirTlaZL2
        oFields.Value("O_AirTlaAL2") = oData.OAirTlaAL2
        oFields.Value("O_AirRfaZL2") = oData.OAirRfaZL2
        oFields.Value("O_AirXgaZL2") = oData.OAirXgaZL2
        oFields.Value("O_AirEnaZL2") = oData.OAirEnaZL2
        oFields.Value("O_AirRfaAL2") = oData.OAirRfaAL2
        oFields.Value("O_AirXgaAL2") = oData.OAirXgaAL2
        oFields.Value("O_AirEnaAL2") = oData.OAirEnaAL2

        oFields.Value("O_DpatZL2") = oData.ODpatZL2
        oFields.Value("O_DpatAL2") = oData.ODpatAL2
        oFields.Value("O_VeloZL2") = oData.OVeloZL2
        oFields.Value("O_VeloAL2") = oData.OVeloAL2
        oFields.Value("O_EtatZL2") = oData.OEtatZL2
        oFields.Value("O_EtatAL2") = oData.OEtatAL2
        oFields.Value("O_EtafZL2") = oData.OEtafZL2
        oFields.Value("O_EtafAL2") = oData.OEtafAL2
        oFields.Value("O_DpafZL2") = oData.ODpafZL2
        oFields.Value("O_DpafAL2") = oData.ODpafAL2
        oFields.Value("O_PSenZL2") = oData.OPSenZL2
        oFields.Value("O_PLatZL2") = oData.OPLatZL2
        oFields.Value("O_PTotZL2") = oData.OPTotZL2
        oFields.Value("O_PSenAL2") = oData.OPSenAL2
        oFields.Value("O_PLatAL2") = oData.OPLatAL2
        oFields.Value("O_PTotAL2") = oData.OPTotAL2
        oFields.Value("O_Water2") = oData.OWater2
        oFields.Value("O_WaterM2") = oData.OWaterM2
        oFields.Value("O_BypVel2") = oData.OBypVelZL2
        oFields.Value("O_BypDpa2") = oData.OBypDpaZL2

        ' OCode and OSerie go to their own output keys. The input series I_Serie is not copied
        ' here.
        oFields.Value("O_Code") = oData.OCode
        oFields.Value("O_Serie") = oData.OSerie

        oFields.Value("O_PTLen") = oData.OPTLen
        oFields.Value("O_BypWidth") = oData.OBypWidth
        oFields.Value("O_BypPos") = oData.OBypPos
        oFields.Value("O_PTSize") = oData.OPTSize

        oFields.Value("O_PTLam") = oData.OPTLam
        oFields.Value("O_PTLamMM") = oData.OPTLamMM
        oFields.Value("O_PTDimA") = oData.OPTDimA
        oFields.Value("O_PTDimB") = oData.OPTDimB
        oFields.Value("O_PTDimC") = oData.OPTDimC
        ' Key O_PTDimD takes its value from OPTDiag, not from a property spelled like the key.
        ' Searching for OPTDimD will not find the source of this value.
        oFields.Value("O_PTDimD") = oData.OPTDiag
        oFields.Value("O_PTDimE") = oData.OPTDimE

        oFields.Value("O_Weight") = oData.OWeight
        oFields.Value("O_Price") = oData.OPrice
        ' The calculation, warning and error fields are copied unchanged, including both error
        ' arguments. Any meaning given to them is left to whoever reads the field collection.
        oFields.Value("O_Calc") = oData.OCalc
        oFields.Value("O_Warning") = oData.OWarning
        oFields.Value("O_Error") = oData.OError
        oFields.Value("O_ErrText") = oData.OErrText
        oFields.Value("O_ErrArg1") = oData.OErrArg1
        oFields.Value("O_ErrArg2") = oData.OErrArg2

        oFields.Value("O_EATR1") = oData.OEATR1
        oFields.Value("O_OACF1") = oData.OOACF1
        oFields.Value("O_EATR2") = oData.OEATR2
        oFields.Value("O_OACF2") = oData.OOACF2

        ' These four are written in the order 12, 11, 22, 21. Each is a separate key, so the order
        ' has no effect on the result.
        oFields.Value("O_DPN12") = oData.ODPN12
        oFields.Value("O_DPN11") = oData.ODPN11
        oFields.Value("O_DPN22") = oData.ODPN22
        oFields.Value("O_DPN21") = oData.ODPN21

    End Sub

    ''' <summary>
    ''' Writes only the energy-label results. Callers must invoke it separately if these fields are
    ''' needed, because GSExchangerData leaves them untouched.
    ''' </summary>
    Public Shared Sub FillErpData(ByVal oData As IDataset, ByVal oFields As SFields)
        oFields.Value("O_EnEff") = oData.OEnEff
        oFields.Value("O_EnEta") = oData.OEnEta
        oFields.Value("O_EnHClass") = oData.OEnHClass
        oFields.Value("O_ErP") = oData.OErP
        oFields.Value("O_Bonus16") = oData.OBonus16
        oFields.Value("O_Bonus18") = oData.OBonus18
        ' O_DPNom is separate from the four O_DPN keys that GSExchangerData writes, so neither
        ' method overwrites a value set by the other.
        oFields.Value("O_DPNom") = oData.ODPNom
        oFields.Value("O_LClass") = oData.OLClass
    End Sub
 End Class
