' Maps parameter keys to short English descriptions for the form's input and output data. A single
' shared lookup lowercases the key with the invariant culture and matches it against a fixed list
' of literal keys. It returns the matching description, or an empty string when nothing matches.
' Keys beginning "i_" sit under the input headers and keys beginning "o_" under the output
' headers, and the season-specific keys end in 1 for winter and 2 for summer. The function reads
' no form state, so callers need no particular order of calls.
Imports System.Globalization

Namespace ZalleNia
Partial Public Class frmMAIN
    Inherits Form

    ''' <summary>
    ''' Being Shared, it works without an instance of frmMAIN, and its result depends only on sKey.
    ''' The key must not be Nothing: ToLower is called on it before any Case is tried, so Nothing
    ''' throws a NullReferenceException instead of returning an empty note.
    ''' </summary>
    Private Shared Function GetNote(ByVal sKey As String) As String

        ' --------------------------------------------------------------------------------
        ' Get Note of variable
        ' --------------------------------------------------------------------------------

        Dim sNote As String = ""

        ' Lowercasing first makes the lookup case-insensitive, so "I_AirFlowZL1", "i_airflowzl1"
        ' and "I_AIRFLOWZL1" all reach the same Case. Using the invariant culture keeps that true
        ' on every machine; under a Turkish culture, for example, "I" lowercases to a dotless i
        ' and "I_FAMILY" would miss "i_family". Whitespace is not trimmed, so " i_family" matches
        ' nothing and returns an empty string.
        Select Case sKey.ToLower(CultureInfo.InvariantCulture)

            ' --------------------------------------------------------------------------------
            ' INPUT DATA
            ' --------------------------------------------------------------------------------
            ' GENERAL INFO
            Case "i_basemode" : sNote = "Use of density"
            ' Input and output keys are distinct strings, so "i_family" and "o_family" each need
            ' their own Case even though their notes read the same. Select Case takes only the
            ' first Case that matches.
            Case "i_family" : sNote = "Family ID"
            Case "i_product" : sNote = "Product ID"
            Case "i_basedens" : sNote = "Base density"
            Case "i_basesea" : sNote = "Sea level"
            Case "i_basebar" : sNote = "Ambient air pressure"
            ' INPUT DATA  / CASE 1 (W)
            Case "i_active1" : sNote = "Winter mode active"
            ' The winter input block pairs most quantities as a supply-air key and an exhaust-air
            ' key. The summer block below lists the same quantities in the same order with suffix
            ' 2, so a quantity added here needs a matching summer entry to be found for both
            ' seasons.
            Case "i_airflowzl1" : sNote = "Airflow supply air, Winter"
            Case "i_airflowal1" : sNote = "Airflow exhaust air, Winter"
            Case "i_airmasszl1" : sNote = "Massflow supply air, Winter"
            Case "i_airmassal1" : sNote = "Massflow exhaust air, Winter"
            ' Some notes, like this one, end with a trailing space, and the text is returned
            ' exactly as written. A caller that compares, joins or aligns notes should trim them
            ' first.
            Case "i_airtlezl1" : sNote = "Temperature supply air, Winter "
            Case "i_airrfezl1" : sNote = "Humidity supply air, Winter"
            Case "i_airtleal1" : sNote = "Temperature exhaust air, Winter"
            Case "i_airrfeal1" : sNote = "Humidity exhaust air, Winter "
            Case "i_etazl1" : sNote = "Requested efficiency, Winter"
            Case "i_airpazl1" : sNote = "Maximal pressure drop supply air side, Winter"
            Case "i_airpaal1" : sNote = "Maximal pressure drop exhaust air side, Winter"
            ' INPUT DATA  / CASE 2 (S)
            Case "i_active2" : sNote = "Summer mode active"
            Case "i_airflowzl2" : sNote = "Airflow supply air, Summer"
            Case "i_airflowal2" : sNote = "Airflow exhaust air, Summer"
            Case "i_airmasszl2" : sNote = "Massflow supply air, Summer"
            Case "i_airmassal2" : sNote = "Massflow exhaust air, Summer"
            Case "i_airtlezl2" : sNote = "Temperature supply air, Summer"
            Case "i_airrfezl2" : sNote = "Humidity supply air, Summer"
            Case "i_airtleal2" : sNote = "Temperature exhaust air, Summer"
            Case "i_airrfeal2" : sNote = "Humidity exhaust air , Summer"
            Case "i_etazl2" : sNote = "Requested efficiency, Summer"
            Case "i_airpazl2" : sNote = "Maximal pressure drop supply air side, Summer"
            Case "i_airpaal2" : sNote = "Maximal pressure drop exhaust air side, Summer"
            ' INPUT DATA  / EXCHANGER
            Case "i_serie" : sNote = "Exchanger serie"
            ' The numeric codes for this input appear only inside the note text; this function
            ' neither checks nor translates a parameter's value.
            Case "i_bypass" : sNote = "Width Bypass 0=no 1=yes opti, 2=on side 3=middle"
            Case "i_ptqta" : sNote = "Number of Exchanger in serie"
            Case "i_matplate" : sNote = "Plate Material" '1 METAL 2 PLASTIC
            Case "i_matfra" : sNote = "Frame Material"
            Case "i_ptsize" : sNote = "Nominal Exchanger Size"
            Case "i_ptlen" : sNote = "Block length"
            Case "i_bypdmp" : sNote = "With Bypass damper"
            Case "i_bypwidth" : sNote = "Fixed Bypass width"
            Case "i_bypvelo" : sNote = "Maximal air velocity over Bypass"

            ' --------------------------------------------------------------------------------
            ' OUTPUT DATA / GENERAL
            ' --------------------------------------------------------------------------------
            Case "o_family" : sNote = "Family ID"
            Case "o_product" : sNote = "Product ID"
            Case "o_calc" : sNote = "Calculation status"

            ' --------------------------------------------------------------------------------
            ' CASE 1 (W)  / INPUT
            ' --------------------------------------------------------------------------------
            Case "o_airflowzl1" : sNote = "Airflow supply air, Winter"
            ' Each output season block starts with the same airflow, mass-flow and
            ' entering-condition quantities as the inputs, under an "o_" prefix. It then adds
            ' specific weight, leaving conditions, dry and wet pressure drops, velocities,
            ' efficiencies, capacities and bypass values.
            Case "o_airflowal1" : sNote = "Airflow exhaust air, Winter"
            Case "o_airmasszl1" : sNote = "Massflow supply air, Winter"
            Case "o_airmassal1" : sNote = "Massflow exhaust air, Winter"
            Case "o_basespwzl1" : sNote = "Specific weight supply air, Winter"
            Case "o_basespwal1" : sNote = "Specific weight exhaust air, Winter"
            Case "o_airtlezl1" : sNote = "Temperature IN supply air, Winter "
            Case "o_airrfezl1" : sNote = "Humidity IN supply air, Winter"
            Case "o_airtleal1" : sNote = "Temperature IN exhaust air, Winter"
            Case "o_airrfeal1" : sNote = "Humidity IN exhaust air, Winter "
            ' The notes mark entering values with IN and leaving values with OUT. The keys differ
            ' only in the letter after "tl" or "rf": "o_airtlezl1" is IN, and "o_airtlazl1" is
            ' OUT.
            Case "o_airtlazl1" : sNote = "Temperature OUT supply air, Winter "
            Case "o_airtlaal1" : sNote = "Temperature OUT exhaust air, Winter"
            Case "o_airrfazl1" : sNote = "Humidity OUT supply air, Winter"
            Case "o_airrfaal1" : sNote = "Humidity OUT exhaust air, Winter "
            Case "o_dpatzl1" : sNote = "Pressure drop dry supply air, Winter"
            Case "o_dpatal1" : sNote = "Pressure drop dry exhaust air, Winter"
            Case "o_velozl1" : sNote = "Air velocity supply air, Winter"
            Case "o_veloal1" : sNote = "Air velocity exhaust air, Winter"
            Case "o_etatzl1" : sNote = "Efficiency dry supply air, Winter"
            Case "o_etatal1" : sNote = "Efficiency dry exhaust air, Winter"
            Case "o_etafzl1" : sNote = "Efficiency wet supply air, Winter"
            Case "o_etafal1" : sNote = "Efficiency wet exhaust air, Winter"
            Case "o_dpafzl1" : sNote = "Pressure drop wet supply air, Winter"
            Case "o_dpafal1" : sNote = "Pressure drop wet exhaust air, Winter"
            Case "o_psenzl1" : sNote = "Sensible capacity supply air, Winter"
            Case "o_platzl1" : sNote = "Latent capacity supply air, Winter"
            Case "o_ptotzl1" : sNote = "Total capacity supply air, Winter"
            ' "o_water1" and "o_waterm1" differ by one letter but are matched exactly, so neither
            ' key can pick up the other's note.
            Case "o_water1" : sNote = "Dehumification, Winter"
            Case "o_waterm1" : sNote = "Condensing water quantity, Winter"
            ' This freezing-temperature key has no summer counterpart in the block below, so a
            ' lookup of "o_airtfrz2" falls through and returns an empty string.
            Case "o_airtfrz1" : sNote = "Freezing air temperature, Winter"
            Case "o_psenal1" : sNote = "Sensible capacity exhaust air, Winter"
            Case "o_platal1" : sNote = "Latent capacity exhaust air, Winter"
            Case "o_ptotal1" : sNote = "Total capacity exhaust air, Winter"
            Case "o_bypvel1" : sNote = "Bypass air velocity, Winter"
            Case "o_bypdpa1" : sNote = "Bypass air pressure drop, Winter"

            ' --------------------------------------------------------------------------------
            ' CASE 2 (S) / INPUT
            ' --------------------------------------------------------------------------------
            Case "o_airflowzl2" : sNote = "Airflow supply air, Summer"
            ' The summer output block mirrors the winter block key for key, in the same order,
            ' except for the freezing-temperature entry.
            Case "o_airflowal2" : sNote = "Airflow exhaust air, Summer"
            Case "o_airmasszl2" : sNote = "Massflow supply air, Summer"
            Case "o_airmassal2" : sNote = "Massflow exhaust air, Summer"
            Case "o_basespwzl2" : sNote = "Specific weight supply air, Summer"
            Case "o_basespwal2" : sNote = "Specific weight exhaust air, Summer"
            Case "o_airtlezl2" : sNote = "Temperature IN supply air, Summer"
            Case "o_airrfezl2" : sNote = "Humidity IN supply air, Summer"
            Case "o_airtleal2" : sNote = "Temperature IN exhaust air, Summer"
            Case "o_airrfeal2" : sNote = "Humidity IN exhaust air, Summer"
            Case "o_airtlazl2" : sNote = "Temperature OUT supply air, Summer "
            Case "o_airtlaal2" : sNote = "Temperature OUT exhaust air, Summer"
            Case "o_airrfazl2" : sNote = "Humidity OUT supply air, Summer"
            Case "o_airrfaal2" : sNote = "Humidity OUT exhaust air, Summer"
            Case "o_dpatzl2" : sNote = "Pressure drop dry supply air, Summer"
            Case "o_dpatal2" : sNote = "Pressure drop dry exhaust air, Summer"
            Case "o_velozl2" : sNote = "Air velocity supply air, Summer"
            Case "o_veloal2" : sNote = "Air velocity exhaust air, Summer"
            Case "o_etatzl2" : sNote = "Efficiency dry supply air, Summer"
            Case "o_etatal2" : sNote = "Efficiency dry exhaust air, Summer"
            Case "o_etafzl2" : sNote = "Efficiency wet supply air, Summer"
            Case "o_etafal2" : sNote = "Efficiency wet exhaust air, Summer"
            Case "o_dpafzl2" : sNote = "Pressure drop wet supply air, Summer"
            Case "o_dpafal2" : sNote = "Pressure drop wet exhaust air, Summer"
            Case "o_psenzl2" : sNote = "Sensible capacity supply air, Summer"
            Case "o_platzl2" : sNote = "Latent capacity supply air, Summer"
            Case "o_ptotzl2" : sNote = "Total capacity supply air, Summer"
            Case "o_water2" : sNote = "Dehumification, Summer"
            Case "o_waterm2" : sNote = "Condensing water quantity, Summer"
            Case "o_psenal2" : sNote = "Sensible capacity exhaust air, Summer"
            Case "o_platal2" : sNote = "Latent capacity exhaust air, Summer"
            Case "o_ptotal2" : sNote = "Total capacity exhaust air, Summer"
            Case "o_bypvel2" : sNote = "Bypass air velocity, Summer"
            Case "o_bypdpa2" : sNote = "Bypass air pressure drop, Summer "


            ' --------------------------------------------------------------------------------
            ' RESULT EXCHANGER
            ' --------------------------------------------------------------------------------
            Case "o_code" : sNote = "Exchanger code"
            ' The exchanger result keys carry no season suffix, unlike the airflow results above.
            ' Each exists once.
            Case "o_serie" : sNote = "Exchanger serie"
            Case "o_ptlen" : sNote = "Block length"
            Case "o_ptdiag" : sNote = "Diagonal diemnsion"
            Case "o_byppos" : sNote = "Bypass Position" '  0=no 1=yes 1/2 center 
            Case "o_bypwidth" : sNote = "Bypass width"
            Case "o_ptsize" : sNote = "Exchanger nominal size "
            ' "o_ptlammm" and "o_ptlam" are separate keys whose notes distinguish a plate distance
            ' from its code. Because matching is exact, the shorter key is not a prefix match for
            ' the longer one.
            Case "o_ptlammm" : sNote = "Plate distance"
            Case "o_ptlam" : sNote = "Plate distance code"
            Case "o_ptdima" : sNote = "Dimension A"
            Case "o_ptdimb" : sNote = "Dimension B"
            Case "o_ptdimc" : sNote = "Dimension C"
            Case "o_ptdimd" : sNote = "Dimension D"
            Case "o_ptdime" : sNote = "Dimension E"
            Case "o_price" : sNote = "Total price"
            Case "o_weight" : sNote = "Total weight"

            ' --------------------------------------------------------------------------------
            ' ERROR
            ' --------------------------------------------------------------------------------
            Case "o_errarg1" : sNote = "Result argument 1"
            ' An unrecognised key falls through every Case, including these error keys, and leaves
            ' sNote at its initial empty string.
            Case "o_errarg2" : sNote = "Result argument 2"
            Case "o_error" : sNote = "Error number"
            Case "o_warning" : sNote = "Warning number"
            Case "o_errtext" : sNote = "Warning / Error text"


        End Select

        ' Every listed note is non-empty, so a caller can test the result against String.Empty to
        ' tell an unknown key from a known one.
        Return sNote

    End Function


End Class
End Namespace
