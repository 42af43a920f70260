''' <summary>
''' Shared helpers with no instance state. They parse delimited text into arrays, round and
''' interpolate values, and compare loosely typed values. They also run a reversible hex-string
''' cipher keyed by a password, derive air pressure, altitude and density from whichever of them the
''' caller supplies, and zero the output fields of an IDataset. InterPol relies on RMe for its final
''' rounding, and GetBaseData writes its results back through its ByRef parameters.
''' </summary>
Friend Class Helper

  Public Shared Function GetCalcMode(ByVal oCoil As SFields) As Integer

    Return CalcMode.Modus0

  End Function


  ''' <summary>
  ''' Splits sData on sSplit. Type "D" returns Double(), "I" returns Int32(), and any other type
  ''' returns the String() pieces unchanged. Val reads only the leading numeric part of each piece,
  ''' so "3.5x" gives 3.5 and an empty piece gives 0.
  ''' </summary>
  Public Shared Function Str2Arr(ByVal sData As String, ByVal sType As String, ByVal sSplit As String) As Object
    Dim sArray As String()
    Dim dArr() As Double, iArr() As Int32
    Dim i As Int32

    sArray = sData.Split(sSplit)

    If sType = "D" Then
      ReDim dArr(sArray.Length - 1)
      For i = 0 To sArray.Length - 1
        dArr(i) = Val(sArray(i))
      Next
      Return dArr
    ElseIf sType = "I" Then
      ReDim iArr(sArray.Length - 1)
      For i = 0 To sArray.Length - 1
        ' Val returns a Double, and assigning it to Int32 rounds to the nearest even value, so
        ' "2.5" becomes 2.
        iArr(i) = Val(sArray(i))
      Next
      Return iArr
    End If

    Return sArray

  End Function


  Public Shared ReadOnly FRQ As Int32() = {63, 125, 250, 500, 1000, 2000, 4000, 8000}

  ''' <summary>
  ''' The comparison is late-bound under VB Object rules. IIf evaluates both arguments, and when the
  ''' values are equal oVal1 is returned; Min behaves the same way.
  ''' </summary>
  Public Shared Function Max(ByVal oVal1 As Object, ByVal oVal2 As Object) As Object
    Return IIf(oVal1 < oVal2, oVal2, oVal1)
  End Function

  Public Shared Function Min(ByVal oVal1 As Object, ByVal oVal2 As Object) As Object
    Return IIf(oVal1 > oVal2, oVal2, oVal1)
  End Function

  ''' <summary>
  ''' Strings go through Val, so non-numeric text yields 0 instead of throwing; other values go
  ''' through CDbl.
  ''' </summary>
  Public Shared Function GetNum(ByVal oVal As Object) As Double
    If VarType(oVal) = VariantType.String Then
      Return Val(oVal)
    End If
    Return CDbl(oVal)
  End Function


  ''' <summary>
  ''' Rounds half away from zero to iDezimal places. It scales the magnitude, adds 0.5, truncates
  ''' with Fix, then restores the sign. Example: -1.25 with 1 place gives Fix(12.5+0.5)=13, so -1.3.
  ''' </summary>
  Public Shared Function RMe(ByVal dValue As Double, ByVal iDezimal As Int32) As Double

    If dValue = 0 Then
      Return dValue
    Else
      Return Fix(Math.Abs(dValue) * Math.Pow(10, iDezimal) + 0.5) / Math.Pow(10, iDezimal) * Math.Sign(dValue)
    End If

  End Function


  ''' <summary>
  ''' "E" picks a random shift from 1 to 255 and writes it as two hex digits. Each character is then
  ''' shifted modulo 255, XORed with the next key character and appended as two hex digits. "D"
  ''' reverses this; any other action returns "". Example: key "A", shift 16, text "A": (65+16) Mod
  ''' 255=81, 81 Xor 65=16, output "1010".
  ''' </summary>
  Public Shared Function BraretiaCrypt(ByVal sAction As String, ByVal sKey As String, ByVal sSrcO As String) As String

    Dim sSrc As String
    Dim iKeyLen As Integer
    Dim sPassD As String
    Dim iSrc As Integer
    Dim iMove As Integer
    Dim icMove As Integer
    Dim ipos As Integer
    Dim i As Integer
    Dim [iS] As Integer

    sSrc = sSrcO

    iKeyLen = Len(sKey)
    sPassD = ""

    If sAction = "E" Then
      ' Schlüssel errechnen
      Randomize()
      iMove = (Rnd() * 10000) Mod 255 + 1
      sPassD = IIf(Hex(iMove).Length = 1, "0" & Hex(iMove), Hex(iMove))
      For i = 1 To Len(sSrc)
        iSrc = (Asc(Mid(sSrc, i, 1)) + iMove) Mod 255
        ' [iS] starts at 0, so the key index runs 1 to iKeyLen and then wraps back to 1.
        If [iS] < iKeyLen Then
          [iS] = [iS] + 1
        Else
          [iS] = 1
        End If
        iSrc = (iSrc Xor Asc(Mid(sKey, [iS], 1)))
        sPassD = sPassD + IIf(Hex(iSrc).Length = 1, "0" & Hex(iSrc), Hex(iSrc))
        ' Each cipher byte becomes the shift for the next character, so decryption must chain on
        ' the previous cipher byte in the same way.
        iMove = iSrc
      Next i

      Do
        ipos = InStr(sPassD, " ")
        If ipos <> 0 Then Mid(sPassD, ipos, 1) = "G"
      Loop Until ipos = 0

    ElseIf sAction = "D" Then

      Do
        ipos = InStr(sSrc, "G")
        If ipos <> 0 Then Mid(sSrc, ipos, 1) = " "
      Loop Until ipos = 0

      iMove = Val("&H" & sSrc.Substring(0, 2))
      For i = 3 To Len(sSrc) Step 2
        iSrc = Val("&H" & Trim(Mid(sSrc, i, 2)))
        If [iS] < iKeyLen Then
          [iS] = [iS] + 1
        Else
          [iS] = 1
        End If
        icMove = (iSrc Xor Asc(Mid(sKey, [iS], 1)))
        ' Undoes the Mod 255: a value not above the shift had wrapped, so 255 is added back. In
        ' the example, 16 Xor 65=81, which is above 16, so 81-16=65 gives "A".
        If icMove <= iMove Then
          icMove = 255 + icMove - iMove
        Else
          icMove = icMove - iMove
        End If
        sPassD = sPassD + Chr(icMove)
        iMove = iSrc
      Next
    End If
    Return sPassD
  End Function

  Public Shared Function GetIndexes(ByVal sKey As String, ByVal ParamArray oArg() As Object) As Object

    Return Nothing

  End Function


  ''' <summary>
  ''' Fills in the air state from the inputs given. When dT and dRf are both 0, it assumes 20 °C and
  ''' 0 humidity. A nonzero dKG sets dBar and dH, with 1.2 meaning 1013 at height 0. Otherwise dBar
  ''' comes from dH (or dH from dBar), and dKG from those. Pressure and height are truncated with
  ''' Fix.
  ''' </summary>
  Public Shared Sub GetBaseData(ByRef dH As Double, ByRef dT As Double, ByRef dRf As Double, ByRef dBar As Double, ByRef dKG As Double, ByRef dF As Double)
    Dim dBar0 As Double
    Dim dBar01 As Double
    Dim dTd As Double
    Dim dpWs As Double
    Dim dpWd As Double
    Dim dBarN As Double
    Dim dH0 As Double
    Dim oRfStd As Object = 0
    Dim dE As Double
    Dim dZ As Double

    ' Standart-Bedingungen (T=20°C, atm H=0)
    dTd = 20.0
    dBar0 = 1013

    ' Basis-Zust.1.d. AT (Annahme=0°C, rel. RF=0)
    dH0 = 0

    dBarN = 1013
    ' With dH0 at 0 the factor is 1, so dBar01 is 1013.
    dBar01 = dBarN * (1 - 6.5 * dH0 / 1000 / (273 + dTd)) ^ 5.255

    ' Massstrom ist variabel
    If dT = 0 And dRf = 0 Then
      dRf = oRfStd
      dT = dTd
    End If

    ' Dampfdruck Wasser
    dpWs = (141200.1 * Math.Exp(-3928.5 / (231.667 + dT)))
    ' Below 0 °C the exponential is replaced by a quadratic in dT.
    If dT < 0 Then dpWs = (0.009232001 * (dT ^ 2) + 0.429485 * dT + 5.979772) / 1000
    dpWd = 0.00622 * dRf * dpWs / (dBar0 / 1000 - dpWs * dRf / 100)
    dpWd = dpWd * 1000


    If dKG <> 0 Then
      If dKG = 1.2 Then
        dBar = dBar01
        dH = dH0
      Else
        dBar = Fix(dKG * (273.15 + dT) / 0.34847)
        dH = Fix((273 + dT) * (Math.Exp(Math.Log(dBar0) / 5.255) - Math.Exp(Math.Log(dBar) / 5.255)) / (6.5 * Math.Exp(Math.Log(dBar) / 5.255)) * 1000)
      End If
    Else
      If dBar = 0 Then
        ' Barometric formula. Example: dH 1000 at 20 °C gives 1-6.5/293=0.9778, raised to 5.255
        ' gives about 0.8888, so dBar is Fix(900.4)=900.
        dBar = Fix(dBar0 * (1 - 6.5 * dH / 1000 / (273 + dT)) ^ 5.255)
      Else
        dH = Fix((273 + dT) * (Math.Exp(Math.Log(dBar01) / 5.255) - Math.Exp(Math.Log(dBar) / 5.255)) / (6.5 * Math.Exp(Math.Log(dBar) / 5.255)) * 1000)
      End If
      dKG = 0.34847 * dBar / (273.15 + dT)
      ' 1013 at 20 °C computes to about 1.204; it is snapped to 1.2 so that the dKG branch
      ' recognises the reference state on a later call.
      If dH = 0 And dT = 20 Then dKG = 1.2
    End If

    ' Falls back to 1013 when the branches above left dBar at 0.
    If dBar = 0 Then dBar = dBar01

    ' vorhandener Ansaugdruck >> Schreibstück
    dE = dBar / dBar01
    ' korrelierte Größe Frischluftmenge >> Schreibstück --> Anpassung Sensor
    dZ = (1 + dTd / 273) / (1 + dT / 273)

    dF = dE * dZ * dKG

    dF = dKG

  End Sub

  ' Interpolation from nS2 ..nS1
  Public Shared Function InterPol(ByRef nVgl As Int32, ByRef nS1 As Int32, ByRef nS2 As Int32, ByRef nD1 As Int32, ByRef nD2 As Int32) As Int32

    Dim dVgl As Double
    Dim dSchr1 As Double
    Dim dSchr2 As Double
    Dim dDif1 As Double
    Dim dDif2 As Double
    Dim dErg As Double

    dVgl = nVgl
    dSchr1 = nS1
    dSchr2 = nS2
    dDif1 = nD1
    dDif2 = nD2

    ' Equal support points would divide by zero, so nD2 is returned. Example: nVgl 15 between nS2
    ' 10 (nD2 100) and nS1 20 (nD1 200) gives 150. Values outside the range extrapolate.
    If dSchr1 - dSchr2 <> 0 Then
      dErg = (dVgl - dSchr2) * ((dDif1 - dDif2) / (dSchr1 - dSchr2)) + dDif2
    Else
      dErg = dDif2
    End If

    ' Negative results, for example from extrapolation, become 0 before RMe rounds to a whole
    ' number.
    If dErg < 0 Then dErg = 0

    Return RMe(dErg, 0)

  End Function

  ''' <summary>
  ''' Sets every output property listed for airstreams 1 and 2, plus the general results, to 0 or
  ''' "", so no value from a previous calculation remains.
  ''' </summary>
  Public Shared Sub ClearOutPut(ByVal oData As IDataset)

    oData.OAirflowZL1 = 0 : oData.OAirflowAL1 = 0 : oData.OAirmassZL1 = 0 : oData.OAirmassAL1 = 0
    oData.OBaseSpwZL1 = 0 : oData.OBaseSpwAL1 = 0
    oData.OAirTleZL1 = 0 : oData.OAirRfeZL1 = 0 : oData.OAirTleAL1 = 0 : oData.OAirRfeAL1 = 0
    oData.OAirTlaZL1 = 0 : oData.OAirTlaAL1 = 0 : oData.OAirRfaZL1 = 0 : oData.OAirRfaAL1 = 0
    oData.ODpatZL1 = 0 : oData.ODpatAL1 = 0 : oData.OVeloZL1 = 0 : oData.OVeloAL1 = 0

    oData.OEtatZL1 = 0 : oData.OEtatAL1 = 0
    oData.OEtafZL1 = 0 : oData.OEtafAL1 = 0
    oData.ODpafZL1 = 0 : oData.ODpafAL1 = 0

    oData.OPSenZL1 = 0 : oData.OPLatZL1 = 0 : oData.OPTotZL1 = 0
    oData.OWater1 = 0 : oData.OWaterM1 = 0 : oData.OAirTfrz1 = 0
    oData.OPSenAL1 = 0 : oData.OPLatAL1 = 0 : oData.OPTotAL1 = 0
    oData.OBypVelZL1 = 0 : oData.OBypVelAL1 = 0 : oData.OBypDpaZL1 = 0 : oData.OBypDpaAL1 = 0

    oData.OAirflowZL2 = 0 : oData.OAirflowAL2 = 0 : oData.OAirmassZL2 = 0 : oData.OAirmassAL2 = 0
    oData.OBaseSpwZL2 = 0 : oData.OBaseSpwAL2 = 0
    oData.OAirTleZL2 = 0 : oData.OAirRfeZL2 = 0 : oData.OAirTleAL2 = 0 : oData.OAirRfeAL2 = 0
    oData.OAirTlaZL2 = 0 : oData.OAirTlaAL2 = 0 : oData.OAirRfaZL2 = 0 : oData.OAirRfaAL2 = 0
    oData.ODpatZL2 = 0 : oData.ODpatAL2 = 0 : oData.OVeloZL2 = 0 : oData.OVeloAL2 = 0

    oData.OEtatZL2 = 0 : oData.OEtatAL2 = 0
    oData.OEtafZL2 = 0 : oData.OEtafAL2 = 0
    oData.ODpafZL2 = 0 : oData.ODpafAL2 = 0

    oData.OPSenZL2 = 0 : oData.OPLatZL2 = 0 : oData.OPTotZL2 = 0
    oData.OWater2 = 0 : oData.OWaterM2 = 0 : oData.OAirTfrz2 = 0
    oData.OPSenAL2 = 0 : oData.OPLatAL2 = 0 : oData.OPTotAL2 = 0
    oData.OBypVelZL2 = 0 : oData.OBypVelAL2 = 0 : oData.OBypDpaZL2 = 0 : oData.OBypDpaAL2 = 0


    oData.OBypPos = 0
    oData.OCode = ""
    oData.OSerie = ""
    oData.OPTLen = 0
    oData.OPTDiag = 0
    oData.OBypWidth = 0
    oData.OBypTorq = 0
    oData.OReciTorq = 0

    oData.OPTSize = 0
    oData.OPTSizeMM = 0
    oData.OPTLamMM = 0
    oData.OPTLam = ""
    oData.OPTLThkMM = 0
    oData.OPTDimA = 0
    oData.OPTDimB = 0
    oData.OPTDimC = 0
    oData.OPTDimD = 0
    oData.OPTDimE = 0

    oData.OCasLen = 0
    oData.OPrice = 0
    oData.OWeight = 0
    oData.OCalc = 0

    ' The warning and error fields are cleared as well, so an earlier error does not carry into
    ' the next run.
    oData.OWarning = 0 : oData.OError = 0 : oData.OErrText = "" : oData.OErrArg1 = "" : oData.OErrArg2 = ""

    oData.OAirXgaAL1 = 0 : oData.OAirXgaAL2 = 0 : oData.OAirXgaZL1 = 0 : oData.OAirXgaZL2 = 0
    oData.OAirXgeAL1 = 0 : oData.OAirXgeAL2 = 0 : oData.OAirXgeZL1 = 0 : oData.OAirXgeZL2 = 0


  End Sub

End Class
