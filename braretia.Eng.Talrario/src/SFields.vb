Option Explicit On 
Friend Class SFields
    Private mCol As New Collection
    Private Function Ucs(ByVal vntIndexKey As Object) As Object
        If VarType(vntIndexKey) = VariantType.String Then
            Ucs = UCase(vntIndexKey)
        Else
            Ucs = vntIndexKey
        End If
    End Function
    Friend Default ReadOnly Property Item(ByVal vntIndexKey As Object) As String
        Get
            Item = ""
            Try
                Item = ItemBase(vntIndexKey).Value
            Catch ex As Exception

            End Try
        End Get
    End Property
    '--------------------------------------------------------------------- GetItemBase
    Private ReadOnly Property ItemBase(ByVal vntIndexKey As Object) As SField
        Get
            Dim oField As SField = Nothing
            If Not IsNumeric(vntIndexKey) Then
                Dim sKey As String = Ucs(vntIndexKey)
                If mCol.Contains(sKey) Then
                    oField = mCol(sKey)
                End If
            ElseIf mCol.Count >= vntIndexKey Then
                oField = mCol(vntIndexKey)
            End If
            Return oField
        End Get
    End Property
    Public ReadOnly Property IsEmpty(ByVal vntIndexKey As Object) As Boolean
        Get
            Dim sData As String = Me(vntIndexKey)
            If sData = "" Then
                Return True
            End If

            Dim sSplit() As String = Split(sData, vbLf)
            If sSplit(1).Length = 0 Then
                Return True
            End If
            Return False
        End Get
    End Property
    '------------------------------------------------------------------------ GetValue
    Public ReadOnly Property ValueDef(ByVal vntIndexKey As Object, ByVal oDef As Object) As Object
        Get
            Dim oData As Object = Nothing
            Dim sData As String = Me(vntIndexKey)
            If sData = "" Then
                Return oDef
            End If

            Dim sSplit() As String = Split(sData, vbLf)
            Select Case Left(sSplit(0), 1)
                Case "$"
                    oData = sSplit(1)
                Case "#"
                    oData = CDbl(Val(sSplit(1)))
                Case "%"
                    oData = CLng(Val(sSplit(1)))
            End Select
            Return oData
        End Get
    End Property
    '------------------------------------------------------------------------ GetValue / SetValue
    ' In scrittura aggiunge o modifica un oggetto
    ' Il tipo di oggeto non perso e viene letto dal vecchio contenuto
    Public Property Value(ByVal vntIndexKey As Object) As Object
        Get
            Dim oData As Object = Nothing

            'L'oggetto è in memoria
            Dim sData As String = Me(vntIndexKey)
            If sData = "" Then
                Return ""
            End If

            Dim sSplit() As String = Split(sData, vbLf)
            Select Case Left(sSplit(0), 1)
                Case "$"
                    oData = sSplit(1)
                Case "#"
                    oData = CDbl(Val(sSplit(1)))
                Case "%"
                    oData = CLng(Val(sSplit(1)))
            End Select
            Return oData
        End Get
        Set(ByVal value As Object)
            Dim sType As String
            Dim sKey As String
            Dim bDirect As Boolean
            'L'oggetto è in memoria?
            Dim oField As SField = ItemBase(vntIndexKey)
            If Not oField Is Nothing Then
                Dim sData As String = oField.Value
                bDirect = False
                Dim sSplit() As String = Split(sData, vbLf)
                sKey = Mid(sSplit(0), 2)
                sType = Mid(sSplit(0), 1, 1)
            Else
                sKey = vntIndexKey
                bDirect = True
                sType = "$"
            End If

            Dim sValue As String
            If VarType(value) = VariantType.Integer Or VarType(value) = VariantType.Long Then
                sValue = Trim(Str(value))
                If bDirect Then sType = "%"
            ElseIf VarType(value) = VariantType.Double Or VarType(value) = VariantType.Single Then
                sValue = Trim(Str(value))
                If bDirect Then sType = "#"
            Else
                sValue = value
                If bDirect Then sType = "$"
            End If

            If bDirect Then
                oField = New SField
                oField.Value = sType & sKey & vbLf & sValue
                mCol.Add(oField, Ucs(sKey))
            Else
                oField.Value = sType & sKey & vbLf & sValue
            End If
        End Set
    End Property
    Public Function FieldsString(Optional ByVal sFieldName As String = "") As String
        FieldsString = ""
        Try
            If sFieldName <> "" Then
                Dim sData As String = Me(Ucs(sFieldName))
                If sData <> "" Then
                    Dim sSplit() As String = Split(sData, vbLf)
                    Dim sKey As String = Mid(sSplit(0), 2)
                    Dim sType As String = Mid(sSplit(0), 1, 1)
                    FieldsString = String.Format("{0}", sKey)
                End If
                Exit Function
            End If
            For Each oField As SField In mCol
                Dim sSplit() As String = Split(oField.Value, vbLf)
                Dim sKey As String = Mid(sSplit(0), 2)
                Dim sString As String = String.Format("{0}", sKey)
                If FieldsString.Length > 0 Then FieldsString = String.Format("{0};{1}", FieldsString, sString) Else FieldsString = sString
            Next
        Catch ex As Exception

        End Try
    End Function

    Public Function CloneMe() As SFields
        CloneMe = New SFields
        For Each oField As SField In mCol
            CloneMe.AddDirect(oField.Value)
        Next
    End Function
    Public Sub AddDirect(ByVal sData As String)
        Dim sSplit() As String = Split(sData, vbLf)
        Dim oField As New SField
        oField.Value = sData
        mCol.Add(oField, UCase(Mid(sSplit(0), 2)))
    End Sub
    Public ReadOnly Property DataStringAll() As String
        Get
            DataStringAll = ""
            For Each oField As SField In mCol
                Dim sData As String = oField.Value
                If sData <> "" Then
                    Dim sSplit() As String = Split(sData, vbLf)
                    If DataStringAll.Length > 0 Then
                        DataStringAll = DataStringAll & ";"
                    End If
                    DataStringAll = String.Format("{0}{1}={2}", DataStringAll, Mid(sSplit(0), 2), sSplit(1))
                End If
            Next
        End Get
    End Property
    Public Property DataString(Optional ByVal sType As String = "") As String
        Get
            DataString = ""
            For Each oField As SField In mCol
                If oField.Value <> "" Then
                    Dim sSplit() As String = Split(oField.Value, vbLf)
                    If Mid(sSplit(0), 2, 1) = "O" AndAlso (sSplit(1) <> "" Or sType <> "") Then
                        If DataString.Length > 0 Then
                            DataString = DataString & ";"
                        End If
                        DataString = String.Format("{0}{1}={2}", DataString, Mid(sSplit(0), 2), sSplit(1))
                    End If
                End If
            Next
        End Get
        Set(ByVal sData As String)
            CreateFields()
            If sData.Length = 0 Then
                Exit Property
            End If
            Dim sSplit() As String = Split(sData, ";")
            Dim iPos As Integer
            For iPos = 0 To UBound(sSplit)
                If sSplit(iPos).Length = 0 Then Continue For
                Dim sTK() As String = Split(sSplit(iPos), "=")
                If UBound(sTK) <= 0 Then Continue For
                If mCol.Contains(UCase(sTK(0))) Then
                    Value(Trim(sTK(0))) = Trim(sTK(1))
                End If
            Next
        End Set
    End Property
    '---------------------------------------------------------------------- CreateFields
    ' Crea i campi
    Public Sub CreateFields()
        mCol.Clear()
        'Abbinamento
        AddField("I_Family", "$")
        AddField("I_Product", "$")
        ' Condizioni ambiente
        AddField("I_BaseSea", "#")          ' Altitudine s.l.mare [m]
        AddField("I_BaseDens", "#")    '=1,2 Densita' Aria [Kg/M3]
        AddField("I_BaseMode", "%")    ' 0 Fisso, 1 Abaco, 2 Curve
        AddField("I_BaseBar", "#")     '= 1013 Pressione barometrica se I_BaseMode=0
        ' Tamb Estate ---------------------------------------------------------------------
        AddField("I_Active1", "%")     ' 0 Inattivo, -1 Attivo
        AddField("I_AirflowZL1", "#") ' Portata aria lato 1 [m3/h]
        AddField("I_AirflowAL1", "#") ' Portata aria lato 1 [m3/h]
        AddField("I_AirmassZL1", "#")      '[kg/h] Portata massiva
        AddField("I_AirmassAL1", "#")      '[kg/h] Portata massiva
        AddField("I_AirTleZL1", "#")       ' Temp.aria iningresso lato 1 [C]
        AddField("I_AirRfeZL1", "#")       ' Umidty relativa ingresso lato 1 [%]
        AddField("I_AirTleAL1", "#")       ' Temp.aria iningresso lato 1 [C]
        AddField("I_AirRfeAL1", "#")       ' Umidty relativa ingresso lato 1 [%]
        AddField("I_EtaZL1", "#")
        AddField("I_AirPaZL1", "#")        '= 0 Prevalenza statica disponibile lato 1 [Pa]
        AddField("I_AirPaAL1", "#")        '= 0 Prevalenza statica disponibile lato 1 [Pa]
        ' Tamb Inverno
        AddField("I_Active2", "%")     ' 0 Inattivo, -1 Attivo
        AddField("I_AirflowZL2", "#") ' Portata aria lato 1 [m3/h]
        AddField("I_AirflowAL2", "#") ' Portata aria lato 1 [m3/h]
        AddField("I_AirmassZL2", "#")      '[kg/h] Portata massiva
        AddField("I_AirmassAL2", "#")      '[kg/h] Portata massiva
        AddField("I_AirTleZL2", "#")       ' Temp.aria iningresso lato 1 [C]
        AddField("I_AirRfeZL2", "#")       ' Umidty relativa ingresso lato 1 [%]
        AddField("I_AirTleAL2", "#")       ' Temp.aria iningresso lato 1 [C]
        AddField("I_AirRfeAL2", "#")       ' Umidty relativa ingresso lato 1 [%]
        AddField("I_EtaZL2", "#")
        AddField("I_AirPaZL2", "#")        '= 0 Prevalenza statica disponibile lato 1 [Pa]
        AddField("I_AirPaAL2", "#")        '= 0 Prevalenza statica disponibile lato 1 [Pa]

        ' Geometria Exchanger
        AddField("I_Serie", "$")
        AddField("I_Bypass", "%")         ' 0 Nessuno, -1 Si
        AddField("I_PTQta", "%")          ' Quantita piastre
        AddField("I_MatPlate", "%")       ' 0 Al 1 Cu 2 Plastica
        AddField("I_MatFra", "%")      ' 0 Al, 1 Pannello
        AddField("I_PTSize", "#")	   ' Micron Spessore lamina
        AddField("I_PTLen", "#")	   ' Millimetri lunghezza piastra
        ' Geometria Bypass
        AddField("I_BypDmp", "%")      ' 0 Da Exchanger, -1 Custom
        AddField("I_BypWidth", "#")   ' Larghezza Bypass standard
        AddField("I_BypVelo", "#")		   ' Velo forzatura bypass standard
        ' Risultati
        AddField("O_Family", "$")
        AddField("O_Product", "$")
        ' Lato 1 ############################################################################
        AddField("O_AirflowZL1", "#") ' Portata aria lato 1 [m3/h]
        AddField("O_AirflowAL1", "#") '[m3/h]
        AddField("O_AirmassZL1", "#")      ' Portata massiva [Kg/h]
        AddField("O_AirmassAL1", "#")      '[Kg/h]
        AddField("O_BaseSpwZL1", "#") '[kg] Densita' condizione iniziale estate
        AddField("O_BaseSpwAL1", "#") '[kg] Densita' condizione iniziale inverno
        AddField("O_AirTleZL1", "#")      '[C] Aria Temp.ing.estate
        AddField("O_AirRfeZL1", "#")      '[%] Aria relativa ing.estate
        AddField("O_AirXgeZL1", "#")      '[g/kg] Umidty assoluta ing.estate
        AddField("O_AirEneZL1", "#")      '[Kj/kg] Energia ing.estate
        AddField("O_AirTleAL1", "#")      '[C] Aria Temp.ing.inverno
        AddField("O_AirRfeAL1", "#")      '[%] Aria relativa ing.inverno
        AddField("O_AirXgeAL1", "#")      '[g/kg] Umidty assoluta ing.inverno
        AddField("O_AirEneAL1", "#")      '[Kj/kg] Energia ing.inverno
        AddField("O_AirTlaZL1", "#")      '[C] Aria Temp.usc.estate
        AddField("O_AirTlaAL1", "#")      '[C] Aria Temp.usc.inverno
        AddField("O_AirRfaZL1", "#")      '[%] Aria relativa usc.estate
        AddField("O_AirXgaZL1", "#")      '[g/kg] Umidty assoluta usc.estate
        AddField("O_AirEnaZL1", "#")      '[Kj/kg] Energia usc.estate
        AddField("O_AirRfaAL1", "#")      '[%] Aria relativa usc.inverno
        AddField("O_AirXgaAL1", "#")      '[g/kg] Umidty assoluta usc.inverno
        AddField("O_AirEnaAL1", "#")      '[Kj/kg] Energia usc.inverno
        AddField("O_DpatZL1", "#")        '[Pa] perdita di carico dovute all'aria
        AddField("O_DpatAL1", "#")        ' Inverno
        AddField("O_VeloZL1", "#")        'Velocita media aria [m/sec]
        AddField("O_VeloAL1", "#")        'Velocita media aria [m/sec]
        AddField("O_EtatZL1", "#")        '=0.0  Efficienza termodinamica sensibile
        AddField("O_EtatAL1", "#")        '=0.0  Efficienza termodinamica sensibile
        AddField("O_EtafZL1", "#")        '=0.0  Efficienza totale termofrigorimetrica
        AddField("O_EtafAL1", "#")        '=0.0  Efficienza totale termofrigorimetrica
        AddField("O_DpafZL1", "#")        '= 0.0  Perdita di carico sul circuito lato 1 [Pa]
        AddField("O_DpafAL1", "#")        '= 0.0  Inverno
        AddField("O_PSenZL1", "#")        '[W] Potenza sensibile prodotta
        AddField("O_PLatZL1", "#")        '[W] Potenza latente prodotta
        AddField("O_PTotZL1", "#")        '[W] Potenza totale prodotta
        AddField("O_Water1", "#")         '[L/h] Quantita' acqua estate [l/h]
        AddField("O_Waterm1", "#")        '[kg/h] Quantita' acqua estate [kg/h]
        AddField("O_AirTfrz1", "#")       '[C] Aria Temp.di primo congelamento estate
        ' Lato 2 ############################################################################
        AddField("O_PSenAL1", "#")        '[W] Potenza sensibile prodotta
        AddField("O_PLatAL1", "#")        '[W] Potenza latente prodotta
        AddField("O_PTotAL1", "#")        '[W] Potenza totale prodotta
        AddField("O_BypVel1", "#")       '= 0 Velocita byp [m/sec]
        AddField("O_BypDpa1", "#")       '[Pa] perdita di carico dovute all'aria
        AddField("O_AirflowZL2", "#") ' Portata aria lato 1 [m3/h]
        AddField("O_AirflowAL2", "#") '[m3/h]
        AddField("O_AirmassZL2", "#")      ' Portata massiva [Kg/h]
        AddField("O_AirmassAL2", "#")      '[Kg/h]
        AddField("O_BaseSpwZL2", "#") '[kg] Densita' condizione iniziale estate
        AddField("O_BaseSpwAL2", "#") '[kg] Densita' condizione iniziale inverno
        AddField("O_AirTleZL2", "#")      '[C] Aria Temp.ing.estate
        AddField("O_AirRfeZL2", "#")      '[%] Aria relativa ing.estate
        AddField("O_AirXgeZL2", "#")      '[g/kg] Umidty assoluta ing.estate
        AddField("O_AirEneZL2", "#")      '[Kj/kg] Energia ing.estate
        AddField("O_AirTleAL2", "#")      '[C] Aria Temp.ing.inverno
        AddField("O_AirRfeAL2", "#")      '[%] Aria relativa ing.inverno
        AddField("O_AirXgeAL2", "#")      '[g/kg] Umidty assoluta ing.inverno
        AddField("O_AirEneAL2", "#")      '[Kj/kg] Energia ing.inverno
        AddField("O_AirTlaZL2", "#")      '[C] Aria Temp.usc.estate
        AddField("O_AirTlaAL2", "#")      '[C] Aria Temp.usc.inverno
        AddField("O_AirRfaZL2", "#")      '[%] Aria relativa usc.estate
        AddField("O_AirXgaZL2", "#")      '[g/kg] Umidty assoluta usc.estate
        AddField("O_AirEnaZL2", "#")      '[Kj/kg] Energia usc.estate
        AddField("O_AirRfaAL2", "#")      '[%] Aria relativa usc.inverno
        AddField("O_AirXgaAL2", "#")      '[g/kg] Umidty assoluta usc.inverno
        AddField("O_AirEnaAL2", "#")      '[Kj/kg] Energia usc.inverno
        AddField("O_DpatZL2", "#")        '[Pa] perdita di carico dovute all'aria
        AddField("O_DpatAL2", "#")        ' Inverno
        AddField("O_VeloZL2", "#")        'Velocita media aria [m/sec]
        AddField("O_VeloAL2", "#")        'Velocita media aria [m/sec]
        AddField("O_EtatZL2", "#")        '=0.0  Efficienza termodinamica sensibile
        AddField("O_EtatAL2", "#")        '=0.0  Efficienza termodinamica sensibile
        AddField("O_EtafZL2", "#")        '=0.0  Efficienza totale termofrigorimetrica
        AddField("O_EtafAL2", "#")        '=0.0  Efficienza totale termofrigorimetrica
        AddField("O_DpafZL2", "#")        '= 0.0  Perdita di carico sul circuito lato 1 [Pa]
        AddField("O_DpafAL2", "#")        '= 0.0  Inverno
        AddField("O_PSenZL2", "#")        '[W] Potenza sensibile prodotta
        AddField("O_PLatZL2", "#")        '[W] Potenza latente prodotta
        AddField("O_PTotZL2", "#")        '[W] Potenza totale prodotta
        AddField("O_Water2", "#")         '[L/h] Quantita' acqua estate [l/h]
        AddField("O_WaterM2", "#")        '[kg/h] Quantita' acqua estate [kg/h]
        AddField("O_BypVel2", "#")       '= 0 Velocita byp [m/sec]
        AddField("O_BypDpa2", "#")       '[Pa] perdita di carico dovute all'aria
        AddField("O_PSenAL2", "#")        '[W] Potenza sensibile prodotta
        AddField("O_PLatAL2", "#")        '[W] Potenza latente prodotta
        AddField("O_PTotAL2", "#")        '[W] Potenza totale prodotta
        'GEOMETRIA ######################################################################
        AddField("O_PTLen", "#")       'Lunghezza piastra
        AddField("O_PTSize", "#")      '=0.5  Spessore piastra
        ' Geometria Bypass
        AddField("O_BypWidth", "#")       '= 0 Larghezza Bypass
        AddField("O_BypPos", "%")        '= 0 Dimensionamento bypass
        ' Covers
        AddField("O_PTLamMM", "#")       'Spessre lamiera su cui fare i calcoli
        AddField("O_PTLam", "$")         'Sigla spessore lamiera su cui fare i calcoli
        ' Geometria Piastra 
        AddField("O_PTDimA", "#")
        AddField("O_PTDimB", "#")
        AddField("O_PTDimC", "#")
        AddField("O_PTDimD", "#")
        AddField("O_PTDimE", "#")
        ' Risultato economico
        AddField("O_Code", "$")
        AddField("O_Serie", "$")
        AddField("O_Price", "#")
        AddField("O_Weight", "#")
        AddField("O_Calc", "%")
        AddField("O_Warning", "#")
        AddField("O_Error", "#")
        AddField("O_ErrText", "$")
        AddField("O_ErrArg1", "$")
        AddField("O_ErrArg2", "$")
        AddField("O_Bonus16", "#")       '= 0 Ore di bonus 16
        AddField("O_Bonus18", "#")       '= 0 Ore di bonus 18
        ' Dati necessari per zona senza bonus 18 2007
        AddField("O_DPNom", "#")      '= 0
        AddField("O_LClass", "%")    '= 0
        ' Dati necessari per zona con bonus 18 2007
        AddField("O_ErP", "#")       '= 0
        ' Dati necessari per zona con Bonus 16 2017
        AddField("O_EnEta", "#")      '= 0
        AddField("O_EATR1", "#")      '= 0 Aria inverno estrazione lato 1
        AddField("O_OACF1", "#")      '= 0 Aria inverno immissione lato 1
        AddField("O_EATR2", "#")      '= 0 Aria inverno estrazione lato 2
        AddField("O_OACF2", "#")      '= 0 Aria inverno immissione lato 2
        AddField("O_DPN12", "#") '= 0 Perdita nominale in Pa con portata nominale per velocita uguali
        AddField("O_DPN11", "#") '= 0 Perdita nominale in Pa con OACF1 con portata nominale come EATR1
        AddField("O_DPN22", "#") '= 0 Perdita nominale in Pa con portata nominale per velocita uguali
        AddField("O_DPN21", "#") '= 0 Perdita nominale in Pa con OACF2 con portata nominale come EATR2
        AddField("O_EnEff", "#")      '= 0 Indice E FF dell'unita ai fini dell'etichettatura
        AddField("O_EnHClass", "%")       '= 0 Classe in Riscaldamento

    End Sub
    Private Sub AddField(ByVal sKey As String, ByVal sDim As String)
        AddDirect(String.Format("{0}{1}{2}", sDim, sKey, vbLf))
    End Sub
End Class
