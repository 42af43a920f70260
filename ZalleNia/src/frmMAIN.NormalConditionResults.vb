' Turns the calculation results held by oInterface into output text boxes and a grid for the
' normal-condition case. Each result is a string of "name=value" pairs separated by semicolons.
' The pairs go into a DataTable with one value column per result, and the first result also fills
' the W and Z groups of boxes, correcting flows with air density. The method then adds extra
' pressure drop for the TSK model, copies the inlet conditions and derives water content and
' enthalpy for the inlet and outlet boxes. Finally it binds the table to grdOutput, and any
' failure along the way sets CalculateError and shows a message in txtErr.
Imports System.Windows
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports braretia.Eng.Talrario
Imports System.Math
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraReports.Parameters

Namespace ZalleNia
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves early on every failure path with CalculateError set to True, so callers must check
    ''' that flag rather than a return value. This method only ever sets the flag to True and never
    ''' resets it.
    ''' </summary>
    Private Sub ShowResult_NormalCondition()

        Try

            ' Reference densities at the configured winter and summer temperatures, with the
            ' pressure rounded to a whole number by CInt. They are the baseline for every
            ' actual-airflow correction below.
            Dim Density_Winter As Double = AirDensity(CInt(txtBarometricPressure.Text), _ProgramSettings.AirdensityWinterRefTemp)
            Dim Density_Zomer As Double = AirDensity(CInt(txtBarometricPressure.Text), _ProgramSettings.AirdensityZomerRefTemp)

            Dim iRes As Integer = oInterface.NumberOfResults()

            ' With no results there is nothing to parse, so both summary boxes show "NC" and the
            ' method stops before any table is built.
            If iRes = 0 Then

                txtErr.BackColor = Color.LightSalmon
                txtErr.Text = "No results"
                txtNorm308_Capacity.Text = "NC"
                txtNorm308_Efficiency.Text = "NC"
                CalculateError = True
                Exit Sub
            Else

                txtErr.BackColor = Color.DimGray

            End If

            ' Columns are Parameter as the key, then Waarde1 to WaardeN with one per result, then
            ' Omschrijving. With two results, for example, they are Parameter, Waarde1, Waarde2,
            ' Omschrijving.
            Dim dtData As New DataTable("Input")
            Dim keys(1) As DataColumn

            keys(0) = dtData.Columns.Add("Parameter", GetType(String))
            dtData.PrimaryKey = keys

            For i As Integer = 1 To iRes

                dtData.Columns.Add("Waarde" & i, GetType(Object))

            Next

            dtData.Columns.Add("Omschrijving", GetType(String))

            For i As Integer = 1 To iRes

                Dim sRes As String = ""
                ' GetResult fills sRes by reference and returns a code, where zero means success.
                ' A nonzero code aborts the whole display at that result, so boxes written from
                ' earlier results keep their new values.
                Dim iErr As Integer = oInterface.GetResult(i, sRes)

                If iErr <> 0 Then

                    txtErr.BackColor = Color.LightSalmon
                    txtErr.Text = String.Format("{0}: {1}", iErr, TalrarioEngine.MessageText(iErr))
                    Beep()
                    txtNorm308_Capacity.Text = "NC"
                    txtNorm308_Efficiency.Text = "NC"
                    CalculateError = True
                    Exit Sub

                Else

                    txtErr.Text = ""
                    txtErr.BackColor = Color.DimGray

                    ' A segment without "=", such as the empty one after a trailing ";", leaves p
                    ' with a single element, so p(1) throws and the Catch takes over.
                    Dim s() As String = sRes.Split(";")

                    For ii As Integer = 0 To s.Length - 1

                        Dim p() As String = s(ii).Split("=")

                        ' Only the first result creates rows and feeds the text boxes. Each later
                        ' result goes to SetData together with the table and its index i.
                        If i = 1 Then
                            ' Only Parameter and Waarde1 are filled here. Because Parameter is the
                            ' primary key, a name repeated within the first result makes this Add
                            ' throw.
                            Dim drNew As DataRow = dtData.Rows.Add(p(0), p(1))

                            With drNew

                                .BeginEdit()

                                ' LCase makes the match case-insensitive. Names not listed here
                                ' remain only as grid rows.
                                Select Case LCase(p(0))

                                    Case "o_airflowzl1"
                                        ' The value text uses a decimal point, which is swapped
                                        ' for a comma before CDbl parses it under the current
                                        ' culture. This flow is stored unrounded.
                                        txtoWT_Airflow.Text = CDbl(Replace(p(1), ".", ","))
                                        ' The flow is divided by (local density − reference + 1).
                                        ' Equal densities give a divisor of 1 and no change, while
                                        ' a local density 0.05 above the reference turns 1000 into
                                        ' 1000 / 1,05 = 952. The flow and the temperature both
                                        ' pass through CInt first.
                                        txtoWT_Actualairflow.Text = Math.Round((CInt(txtoWT_Airflow.Text) / (AirDensity(CInt(txtBarometricPressure.Text), CInt(txtiWT_Temp.Text)) - Density_Winter + 1)), 0)

                                    Case "o_airflowal1"
                                        txtoWA_Airflow.Text = CDbl(Replace(p(1), ".", ","))
                                        ' Here the flow is multiplied by (reference − local + 1)
                                        ' instead. With the local density again 0.05 above the
                                        ' reference, 1000 × 0,95 = 950.
                                        txtoWA_Actualairflow.Text = Math.Round((CInt(txtoWA_Airflow.Text) * (Density_Winter - AirDensity(CInt(txtBarometricPressure.Text), CInt(txtiWA_Temp.Text)) + 1)), 0)

                                    Case "o_airtlazl1"
                                        ' The temperature is kept to two decimals, but the density
                                        ' uses CInt of it, so 18,46 counts as 18.
                                        txto2WT_Temp.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)
                                        Dim Dens As Double = AirDensity(CInt(txtBarometricPressure.Text), CInt(txto2WT_Temp.Text))

                                        ' The volume is the inlet mass flow divided by the outlet
                                        ' density, rounded to a whole number. The mass flow is
                                        ' then rebuilt from that rounded volume rather than copied
                                        ' from the inlet.
                                        txto2WT_Actualairflow.Text = Math.Round(CInt(txtiWT_AirMassflow.Text) / Dens, 0)
                                        txto2WT_ActualairMassflow.Text = Math.Round(CInt(txto2WT_Actualairflow.Text) * Dens, 0)

                                    Case "o_airtlaal1"
                                        txto2WA_Temp.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)
                                        Dim Dens As Double = AirDensity(CInt(txtBarometricPressure.Text), CInt(txto2WA_Temp.Text))

                                        txto2WA_Actualairflow.Text = Math.Round(CInt(txtiWA_AirMassflow.Text) / Dens, 0)
                                        txto2WA_ActualairMassflow.Text = Math.Round(CInt(txto2WA_Actualairflow.Text) * Dens, 0)

                                    Case "o_waterm1"
                                        txto2WA_Condens.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_airrfazl1"
                                        txto2WT_RH.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_airrfaal1"
                                        txto2WA_RH.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_velozl1"
                                        txto2WT_Airvelocity.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_veloal1"
                                        txto2WA_Airvelocity.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_dpatzl1"
                                        txto2WT_Pressdrop.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_dpatal1"
                                        txto2WA_Pressdrop.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_etatzl1"
                                        txto2WT_Efficiencydry.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_etatal1"

                                    Case "o_etafzl1"
                                        txto2WT_Efficiencywet.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_etafal1"

                                    Case "o_psenzl1"

                                        ' The sign depends on which inlet is colder: if this
                                        ' group's inlet temperature (after CInt) is below the
                                        ' other group's, the value is kept, otherwise it is
                                        ' negated. Inlets of 5 and 20 keep +3,2, while 25 and 20,
                                        ' or equal temperatures, give −3,2.
                                        If CInt(txtiWT_Temp.Text) < CInt(txtiWA_Temp.Text) Then
                                            txto2WT_Heatrecodry.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                        Else
                                            txto2WT_Heatrecodry.Text = Math.Round(CDbl(Replace(p(1), ".", ",")) * -1, 2)

                                        End If

                                    Case "o_psenal1"
                                        ' This side is always negated, whatever the temperatures
                                        ' are.
                                        txto2WA_Heatrecodry.Text = Math.Round(CDbl(Replace(p(1), ".", ",")) * -1, 2)


                                    Case "o_ptotzl1"

                                        If CInt(txtiWT_Temp.Text) < CInt(txtiWA_Temp.Text) Then
                                            txto2WT_Heatrecowet.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                        Else
                                            txto2WT_Heatrecowet.Text = Math.Round(CDbl(Replace(p(1), ".", ",")) * -1, 2)

                                        End If

                                    Case "o_ptotal1"
                                        txto2WA_Heatrecowet.Text = Math.Round(CDbl(Replace(p(1), ".", ",")) * -1, 2)


                                    Case "o_airflowzl2"
                                        txtoZT_Airflow.Text = CDbl(Replace(p(1), ".", ","))

                                        ' Unlike the winter pair, where one flow is divided, both
                                        ' summer flows are multiplied by (summer reference − local
                                        ' + 1).
                                        Dim kl As Double = (CInt(txtoZT_Airflow.Text) * (Density_Zomer - AirDensity(CInt(txtBarometricPressure.Text), CInt(txtiZT_Temp.Text)) + 1))
                                        txtoZT_Actualairflow.Text = Math.Round(kl, 0)

                                    Case "o_airflowal2"
                                        txtoZA_Airflow.Text = CDbl(Replace(p(1), ".", ","))
                                        txtoZA_Actualairflow.Text = Math.Round(CInt(txtoZA_Airflow.Text) * (Density_Zomer - AirDensity(CInt(txtBarometricPressure.Text), CInt(txtiZA_Temp.Text)) + 1), 0)

                                    Case "o_airtlazl2"
                                        txto2ZT_Temp.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)
                                        Dim Dens As Double = AirDensity(CInt(txtBarometricPressure.Text), CInt(txto2ZT_Temp.Text))

                                        txto2ZT_Actualairflow.Text = Math.Round(CInt(txtiZT_AirMassflow.Text) / Dens, 0)
                                        txto2ZT_ActualairMassflow.Text = Math.Round(CInt(txto2ZT_Actualairflow.Text) * Dens, 0)

                                    Case "o_airtlaal2"
                                        txto2ZA_Temp.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)
                                        Dim Dens As Double = AirDensity(CInt(txtBarometricPressure.Text), CInt(txto2ZA_Temp.Text))

                                        txto2ZA_Actualairflow.Text = Math.Round(CInt(txtiZA_AirMassflow.Text) / Dens, 0)
                                        txto2ZA_ActualairMassflow.Text = Math.Round(CInt(txto2ZA_Actualairflow.Text) * Dens, 0)

                                    Case "o_waterm2"
                                        txto2ZT_Condens.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_airrfazl2"
                                        txto2ZT_RH.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_airrfaal2"
                                        txto2ZA_RH.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_velozl2"
                                        txto2ZT_Airvelocity.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_veloal2"
                                        txto2ZA_Airvelocity.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_dpatzl2"
                                        txto2ZT_Pressdrop.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_dpatal2"
                                        txto2ZA_Pressdrop.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_etatzl2"
                                        txto2ZT_Efficiencydry.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_etatal2"

                                    Case "o_etafzl2"
                                        txto2ZT_Efficiencywet.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                    Case "o_etafal2"

                                    Case "o_psenzl2"

                                        ' The same sign rule as the winter group applies, using
                                        ' the Z inlet temperatures.
                                        If CInt(txtiZT_Temp.Text) < CInt(txtiZA_Temp.Text) Then
                                            txto2ZT_Heatrecodry.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                        Else
                                            txto2ZT_Heatrecodry.Text = Math.Round(CDbl(Replace(p(1), ".", ",")) * -1, 2)

                                        End If

                                    Case "o_psenal2"
                                        txto2ZA_Heatrecodry.Text = Math.Round(CDbl(Replace(p(1), ".", ",")) * -1, 2)


                                    Case "o_ptotzl2"

                                        If CInt(txtiZT_Temp.Text) < CInt(txtiZA_Temp.Text) Then
                                            txto2ZT_Heatrecowet.Text = Math.Round(CDbl(Replace(p(1), ".", ",")), 2)

                                        Else
                                            txto2ZT_Heatrecowet.Text = Math.Round(CDbl(Replace(p(1), ".", ",")) * -1, 2)

                                        End If

                                    Case "o_ptotal2"
                                        txto2ZA_Heatrecowet.Text = Math.Round(CDbl(Replace(p(1), ".", ",")) * -1, 2)

                                    Case "o_price"
                                        ' The price value itself is not shown, and any price entry
                                        ' displays "Request".
                                        txtTotalPrice.Text = "Request"

                                    Case "o_weight"
                                        txtTotalWeight.Text = CDbl(Replace(p(1), ".", ","))

                                End Select

                                .EndEdit()

                                ' Unlike the Select above, this check is case-sensitive, so only
                                ' the exact name "O_Code" sets the type box.
                                If p(0) = "O_Code" Then
                                    txtType.Text = p(1)
                                End If

                            End With

                        Else

                            SetData(dtData, p(0), p(1), i)

                        End If

                    Next

                End If

            Next

            ' For the TSK model each pressure drop gets velocity × WisselaarCombi_ExtraWeerstand
            ' added and is rounded to a whole number, for example 120,4 + 2,5 × 4 = 130,4, which
            ' becomes 130. This relies on the first result having filled the velocity and
            ' pressure-drop boxes.
            If _ProgramSettings.CalculationType = Data_ProgramSettings.WisselaarModel.TSK Then

                txto2WT_Pressdrop.Text = Math.Round(CDbl(txto2WT_Pressdrop.Text) + (CDbl(txto2WT_Airvelocity.Text) * My.Settings.WisselaarCombi_ExtraWeerstand), 0)
                txto2WA_Pressdrop.Text = Math.Round(CDbl(txto2WA_Pressdrop.Text) + (CDbl(txto2WA_Airvelocity.Text) * My.Settings.WisselaarCombi_ExtraWeerstand), 0)

                txto2ZT_Pressdrop.Text = Math.Round(CDbl(txto2ZT_Pressdrop.Text) + (CDbl(txto2ZT_Airvelocity.Text) * My.Settings.WisselaarCombi_ExtraWeerstand), 0)
                txto2ZA_Pressdrop.Text = Math.Round(CDbl(txto2ZA_Pressdrop.Text) + (CDbl(txto2ZA_Airvelocity.Text) * My.Settings.WisselaarCombi_ExtraWeerstand), 0)

            End If

            ' The inlet temperature and RH are copied unchanged into the o boxes, which the
            ' derived values below then read.
            txtoWT_Temp.Text = txtiWT_Temp.Text
            txtoWA_Temp.Text = txtiWA_Temp.Text

            txtoZT_Temp.Text = txtiZT_Temp.Text
            txtoZA_Temp.Text = txtiZA_Temp.Text

            txtoWT_RH.Text = txtiWT_RH.Text
            txtoWA_RH.Text = txtiWA_RH.Text
            txtoZT_RH.Text = txtiZT_RH.Text
            txtoZA_RH.Text = txtiZA_RH.Text


            ' MixingRation receives temperature and RH as whole numbers through CInt. Enthalpy
            ' below reads these boxes, so water content has to be computed first.
            txtoWT_Watercontent.Text = Math.Round(MixingRation(CInt(txtoWT_Temp.Text), CInt(txtoWT_RH.Text)), 2)
            txtoWA_Watercontent.Text = Math.Round(MixingRation(CInt(txtoWA_Temp.Text), CInt(txtoWA_RH.Text)), 2)
            txtoZT_Watercontent.Text = Math.Round(MixingRation(CInt(txtoZT_Temp.Text), CInt(txtoZT_RH.Text)), 2)
            txtoZA_Watercontent.Text = Math.Round(MixingRation(CInt(txtoZA_Temp.Text), CInt(txtoZA_RH.Text)), 2)

            txtoWT_Enthalpy.Text = Math.Round(Enthalpy(CInt(txtoWT_Temp.Text), CDbl(txtoWT_Watercontent.Text)), 2)
            txtoWA_Enthalpy.Text = Math.Round(Enthalpy(CInt(txtoWA_Temp.Text), CDbl(txtoWA_Watercontent.Text)), 2)
            txtoZT_Enthalpy.Text = Math.Round(Enthalpy(CInt(txtoZT_Temp.Text), CDbl(txtoZT_Watercontent.Text)), 2)
            txtoZA_Enthalpy.Text = Math.Round(Enthalpy(CInt(txtoZA_Temp.Text), CDbl(txtoZA_Watercontent.Text)), 2)


            ' The o2 inputs come from the first result. If a name was absent, the box keeps its
            ' earlier text, and an empty box makes CInt throw into the Catch.
            txto2WT_Watercontent.Text = Math.Round(MixingRation(CInt(txto2WT_Temp.Text), CInt(txto2WT_RH.Text)), 2)
            txto2WA_Watercontent.Text = Math.Round(MixingRation(CInt(txto2WA_Temp.Text), CInt(txto2WA_RH.Text)), 2)
            txto2ZT_Watercontent.Text = Math.Round(MixingRation(CInt(txto2ZT_Temp.Text), CInt(txto2ZT_RH.Text)), 2)
            txto2ZA_Watercontent.Text = Math.Round(MixingRation(CInt(txto2ZA_Temp.Text), CInt(txto2ZA_RH.Text)), 2)

            txto2WT_Enthalpy.Text = Math.Round(Enthalpy(CInt(txto2WT_Temp.Text), CDbl(txto2WT_Watercontent.Text)), 2)
            txto2WA_Enthalpy.Text = Math.Round(Enthalpy(CInt(txto2WA_Temp.Text), CDbl(txto2WA_Watercontent.Text)), 2)
            txto2ZT_Enthalpy.Text = Math.Round(Enthalpy(CInt(txto2ZT_Temp.Text), CDbl(txto2ZT_Watercontent.Text)), 2)
            txto2ZA_Enthalpy.Text = Math.Round(Enthalpy(CInt(txto2ZA_Temp.Text), CDbl(txto2ZA_Watercontent.Text)), 2)

            ' Binding happens only after every result has been added, so the grid shows the
            ' complete table.
            grdOutput.DataSource = dtData
            CType(grdOutput.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()

            ' The first three columns are made read-only. These are Parameter, Waarde1, and either
            ' Waarde2 or, when there is a single result, Omschrijving.
            GridView2.Columns(0).OptionsColumn.AllowEdit = False
            GridView2.Columns(1).OptionsColumn.AllowEdit = False
            GridView2.Columns(2).OptionsColumn.AllowEdit = False

        Catch ex As Exception

            ' Any exception ends up here, including a failed conversion, a missing "=" or a
            ' duplicate key, and the output panel is hidden. Boxes filled before the failure keep
            ' their new values.
            txtErr.BackColor = Color.LightSalmon
            txtErr.Text = "Error calculating exchanger, please try again!"
            panOutputData1.Hide()
            CalculateError = True

        End Try

    End Sub

End Class

End Namespace
