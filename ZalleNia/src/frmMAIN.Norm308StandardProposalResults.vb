' Turns the calculation engine's results, held by oInterface, into what the form shows. Each
' result is one string of semicolon-separated key=value pairs, which these methods search with
' InStr, Mid and Split. Two routines copy selected values from the first result into text boxes. A
' third builds a DataTable with one row per output parameter and one column per accepted proposal,
' using SetData to fill each cell. All three start with the same empty-result guard, which writes
' to txtErr, the Norm308 boxes and the shared CalculateError flag, so the engine must already hold
' results when they are called.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports braretia.Eng.Talrario

Namespace ZalleNia
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

#Region "Results from calculator"

    ''' <summary>
    ''' Shows the Norm308 efficiency and capacity from the first engine result, or marks both as NC
    ''' and sets CalculateError when the engine returned nothing.
    ''' </summary>
    Private Sub ShowResult_Norm308()
        Dim ptotZL1 As Double

        Dim iTotalResults As Integer
        iTotalResults = oInterface.NumberOfResults

        ' With no results both boxes show NC, txtErr turns salmon and the method exits before
        ' GetResult is called.
        If iTotalResults = 0 Then
            txtErr.BackColor = Drawing.Color.LightSalmon
            txtErr.Text = "No results"

            txtNorm308_Capacity.Text = "NC"
            txtNorm308_Efficiency.Text = "NC"
            CalculateError = True
            Exit Sub
        End If

        txtErr.Text = ""
        txtErr.BackColor = Drawing.Color.DimGray

        Dim sResult As String = ""

        Dim iCalcError As Integer
        ' Only result 1 is read here, and the return code goes into iCalcError.
        iCalcError = oInterface.GetResult(1, sResult)

        Dim iPosStringStart As Integer, iPosStringEnd As Integer
        Dim aryStr() As String

        ' The key is searched in lowercase, but the closing semicolon is searched in the original
        ' string; both have the same length, so the positions match. For "o_etafzl1=78.5;" the
        ' start is 1 and the end is 15, so Mid takes 14 characters, "o_etafzl1=78.5", and Split
        ' gives "78.5" in aryStr(1). The key must be present and followed by a semicolon.
        iPosStringStart = InStr(LCase(sResult), "o_etafzl1")
        iPosStringEnd = InStr((iPosStringStart + 1), sResult, ";")
        aryStr = Split(Mid(sResult, iPosStringStart, (iPosStringEnd - iPosStringStart)), "=")

        ' The engine writes a period as the decimal mark and the display uses a comma, so "78.5"
        ' becomes "78,5".
        txtNorm308_Efficiency.Text = Replace(aryStr(1), ".", ",")


        iPosStringStart = InStr(LCase(sResult), "o_ptotzl1")
        iPosStringEnd = InStr((iPosStringStart + 1), sResult, ";")
        aryStr = Split(Mid(sResult, iPosStringStart, (iPosStringEnd - iPosStringStart)), "=")
        ' The comma form is implicitly converted to a Double, so the parse follows the current
        ' culture's decimal separator before the value is written back as text.
        ptotZL1 = Replace(aryStr(1), ".", ",")

        txtNorm308_Capacity.Text = ptotZL1

    End Sub

    ''' <summary>
    ''' Fills the four standard-condition pressure-drop boxes from the first engine result, each
    ''' rounded to a whole number.
    ''' </summary>
    Private Sub ShowResult_StandardCondition()
        Dim iTotalResults As Integer
        iTotalResults = oInterface.NumberOfResults

        ' The empty-result guard writes NC to the Norm308 boxes, as the other routines do, and
        ' leaves the pressure-drop boxes unchanged.
        If iTotalResults = 0 Then
            txtErr.BackColor = Drawing.Color.LightSalmon
            txtErr.Text = "No results"

            txtNorm308_Capacity.Text = "NC"
            txtNorm308_Efficiency.Text = "NC"
            CalculateError = True
            Exit Sub
        End If

        txtErr.Text = ""
        txtErr.BackColor = Drawing.Color.DimGray

        Dim sResult As String = ""

        Dim iCalcError As Integer
        iCalcError = oInterface.GetResult(1, sResult)

        Dim iPosStringStart As Integer = 0, iPosStringEnd As Integer = 0
        Dim aryStr() As String

        iPosStringStart = InStr((LCase(sResult)), "o_dpatzl1")
        iPosStringEnd = InStr((iPosStringStart + 1), sResult, ";")
        aryStr = Split(Mid(sResult, iPosStringStart, (iPosStringEnd - iPosStringStart)), "=")
        ' The text is converted with CDbl after the period is swapped for a comma, then rounded to
        ' zero decimals. Math.Round defaults to banker's rounding, so "123.5" shows 124 and
        ' "122.5" shows 122.
        txto2WT_PressdropStandardCondition.Text = Math.Round(CDbl(Replace(aryStr(1), ".", ",")), 0)

        ' Result 1 is fetched again before each key is located, so each lookup starts from a
        ' freshly filled sResult.
        iCalcError = oInterface.GetResult(1, sResult)
        iPosStringStart = InStr(LCase(sResult), "o_dpatal1")
        iPosStringEnd = InStr(iPosStringStart + 1, sResult, ";")
        aryStr = Split(Mid(sResult, iPosStringStart, (iPosStringEnd - iPosStringStart)), "=")
        txto2WA_PressdropStandardCondition.Text = Math.Round(CDbl(Replace(aryStr(1), ".", ",")), 0)

        iCalcError = oInterface.GetResult(1, sResult)
        ' The second pair of keys, ending in 2, feed the ZT and ZA boxes in the same way the first
        ' pair fed WT and WA.
        iPosStringStart = InStr((LCase(sResult)), "o_dpatzl2")
        iPosStringEnd = InStr((iPosStringStart + 1), sResult, ";")
        aryStr = Split(Mid(sResult, iPosStringStart, (iPosStringEnd - iPosStringStart)), "=")
        txto2ZT_PressdropStandardCondition.Text = Math.Round(CDbl(Replace(aryStr(1), ".", ",")), 0)

        iCalcError = oInterface.GetResult(1, sResult)
        iPosStringStart = InStr(LCase(sResult), "o_dpatal2")
        iPosStringEnd = InStr(iPosStringStart + 1, sResult, ";")
        aryStr = Split(Mid(sResult, iPosStringStart, (iPosStringEnd - iPosStringStart)), "=")
        txto2ZA_PressdropStandardCondition.Text = Math.Round(CDbl(Replace(aryStr(1), ".", ",")), 0)


    End Sub

    ''' <summary>
    ''' Returns a table of proposals, or Nothing when there are no results, when any result carries
    ''' an engine error code, or when an exception occurs. Results whose type code is not in
    ''' modCommon.ListWTWXTypes are left out.
    ''' </summary>
    Private Function ShowResult_ProposeSelection() As DataTable
        Try

#Region "Calculate AirDensity"
            ' Both densities come from the barometric pressure text and the winter and summer
            ' reference temperatures in the program settings.
            Dim AirDensityWinterRefTemp As Double
            AirDensityWinterRefTemp = AirDensity(txtBarometricPressure.Text, _ProgramSettings.AirdensityWinterRefTemp)
            Dim AirDensityZomerRefTemp As Double
            AirDensityZomerRefTemp = AirDensity(txtBarometricPressure.Text, _ProgramSettings.AirdensityZomerRefTemp)
#End Region

            Dim iTotalResults As Integer
            iTotalResults = oInterface.NumberOfResults

            If iTotalResults = 0 Then
                txtErr.BackColor = Drawing.Color.LightSalmon
                txtErr.Text = "No results"

                txtNorm308_Capacity.Text = "NC"
                txtNorm308_Efficiency.Text = "NC"
                CalculateError = True
                Return Nothing
            End If

            txtErr.Text = ""
            txtErr.BackColor = Drawing.Color.DimGray

            ' Column 0, "Parameter", is the primary key and holds the GetNote label of each key.
            ' It is renamed to "Type" later. Proposal columns are added to its right, one per
            ' accepted result.
            Dim dtOutputPropose As DataTable = New DataTable("Input")

            Dim pk(1) As DataColumn
            pk(0) = dtOutputPropose.Columns.Add("Parameter", GetType(String))

            ' Set the column as the primary key column.
            dtOutputPropose.PrimaryKey = pk

            ' counter counts accepted proposals and i counts engine results, so skipped results
            ' leave no gap in the proposal columns.
            Dim counter As Integer = 1
            For i As Integer = 1 To iTotalResults

                Dim CalculationResult As String = ""

                Dim iCalcError As Integer
                iCalcError = oInterface.GetResult(i, CalculationResult)

                ' One failing result discards the whole table. txtErr shows the code with the
                ' engine's message text, and the method returns Nothing.
                If iCalcError <> 0 Then
                    txtErr.BackColor = Drawing.Color.LightSalmon
                    txtErr.Text = String.Format("{0}: {1}", iCalcError, TalrarioEngine.MessageText(iCalcError))
                    Beep()

                    txtNorm308_Capacity.Text = "NC"
                    txtNorm308_Efficiency.Text = "NC"

                    CalculateError = True
                    Return Nothing
                End If
                txtErr.BackColor = Drawing.Color.DimGray

                'Parameters to check if the results are from our producer
                Dim bResultIsFromOurProducer As Boolean = False
                Dim iPosStringStart As Integer, iPosStringEnd As Integer
                Dim aryStr() As String

                ' The o_code value is located the same way as in the routines above, up to its
                ' closing semicolon.
                iPosStringStart = InStr(LCase(CalculationResult), "o_code")
                iPosStringEnd = InStr(iPosStringStart + 1, CalculationResult, ";")
                aryStr = Split(Mid(CalculationResult, iPosStringStart, (iPosStringEnd - iPosStringStart)), "=")
                ' should give us something like
                ' o_verzZL_WTW1-112 -> WTW-112 is the type

                Dim aryTypeWTWSplitStr() As String = Split(aryStr(1), "-")
                Debug.Print(aryTypeWTWSplitStr(0))

                'combine the ExchangerType (letters and numbers)
                Dim formattedWTWTypeString As String = String.Empty
                ' Only the part before the first hyphen is used. Its letters are kept in order,
                ' then its digits, and the two are joined with a hyphen, so "XY12-300" becomes
                ' "XY-12". Letters and digits that are mixed together are separated this way, so
                ' "X1Y2" also yields "XY-12".
                For j2 As Integer = 0 To aryTypeWTWSplitStr(0).Length - 1
                    If Char.IsLetter(aryTypeWTWSplitStr(0)(j2)) Then
                        formattedWTWTypeString += aryTypeWTWSplitStr(0)(j2)
                    End If
                Next

                Dim exchangerTypeNumber As String
                exchangerTypeNumber = String.Empty
                For j2 As Integer = 0 To aryTypeWTWSplitStr(0).Length - 1
                    If Char.IsNumber(aryTypeWTWSplitStr(0)(j2)) Then
                        exchangerTypeNumber += aryTypeWTWSplitStr(0)(j2)
                    End If
                Next
                'now combine with a hyphen between
                formattedWTWTypeString += "-" + exchangerTypeNumber

                ' The match is a case-sensitive substring test, so "XY-12" also matches a listed
                ' type such as "XY-123".
                For Each oProducerWTWType As Data_ExchangerTypes In modCommon.ListWTWXTypes
                    If oProducerWTWType.WTWX_Type.Contains(formattedWTWTypeString) Then
                        bResultIsFromOurProducer = True
                        Exit For
                    End If
                Next

                ' skip one proposal if it is not part of our producer's range
                If bResultIsFromOurProducer = False Then
                    ' A result from another range gets a beep and no column, and counter is not
                    ' advanced.
                    Beep()
                    Continue For
                End If

                ' The new column's index equals counter, because column 0 is the key column.
                ' SetData relies on that index.
                dtOutputPropose.Columns.Add("Proposal" & counter, GetType(Object))
                'get all output parameters
                Dim strSplit As String() = CalculationResult.Split(";"c)
                ' Every key=value pair of the result is visited. Keys not listed in the Select
                ' below are ignored.
                For j As Integer = 0 To strSplit.Length - 1
                    Dim strParameter As String() = strSplit(j).Split("="c)

                    Select Case LCase(strParameter(0))
                        Case "o_airflowzl1"
                            ' Rows are created only while the first accepted proposal is
                            ' processed, so its keys and their order fix the rows. Later proposals
                            ' write into the rows it created, found by their GetNote label.
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If

                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_airflowal1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_velozl1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_veloal1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_dpatzl1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_dpatal1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_etatzl1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_etatal1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_etafzl1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_etafal1"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)

                        Case "o_airflowzl2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_airflowal2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_velozl2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_veloal2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_dpatzl2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_dpatal2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_etatzl2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_etatal2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)

                        Case "o_etafzl2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_etafal2"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_code"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                            ' The proposal column takes the code value as its name. DataTable
                            ' column names must be unique, so two accepted proposals with the same
                            ' code would raise an exception, which the Catch below reports.
                            dtOutputPropose.Columns.Item(counter).ColumnName = strParameter(1)
                        Case "o_weight"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                        Case "o_price"
                            If counter = 1 Then
                                dtOutputPropose.Rows.Add(GetNote(strParameter(0)))
                            End If
                            ' A zero price shows the text "Request" instead. CDbl parses the raw
                            ' engine value here without the period-to-comma swap.
                            If CDbl(strParameter(1)) = 0 Then
                                SetData(dtOutputPropose, GetNote(strParameter(0)), "Request", counter)
                            Else
                                SetData(dtOutputPropose, GetNote(strParameter(0)), strParameter(1), counter)
                            End If
                    End Select
                    ' Renaming the key column does not affect Rows.Find, which searches by the
                    ' primary key column object and not by its name. After the first pass this
                    ' assignment changes nothing.
                    dtOutputPropose.Columns.Item(0).ColumnName = "Type"
                Next

                ' The counter is advanced only for a result that passed the producer check.
                counter += 1
            Next

            Return dtOutputPropose
        Catch ex As Exception
            ' Any exception in the parsing or table building is shown in a message box, and the
            ' method falls through to Return Nothing with CalculateError set.
            CalculateError = True
            MsgBox(ex.Message)
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Writes oData into column iIndex of the row whose primary key equals sField. The key lookup
    ''' needs the table to have a primary key, as the table built above does, and the row to exist
    ''' already. iIndex defaults to 1, the first proposal column.
    ''' </summary>
    Private Sub SetData(ByVal oTable As DataTable, ByVal sField As String, ByVal oData As Object, Optional ByVal iIndex As Integer = 1)
        Dim _row As DataRow
        _row = oTable.Rows.Find(sField)
        _row.BeginEdit()
        ' Strings are stored unchanged. Other values go through Str, which always uses a period as
        ' the decimal mark and adds a leading space to non-negative numbers, so 12.5 is stored as
        ' " 12.5". Every call in this file passes a String, so engine values are stored exactly as
        ' received.
        If VarType(oData) = VariantType.String Then
            _row(iIndex) = oData
        Else
            _row(iIndex) = Str(oData)
        End If
        _row.EndEdit()
        _row = Nothing
    End Sub

#End Region


End Class
End Namespace
