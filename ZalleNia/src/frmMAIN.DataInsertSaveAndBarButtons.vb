Namespace ZalleNia
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    Public Enum CalculationType
        NORMAL
        STANDARD
        EN308
        PROPOSAL
    End Enum
    Public Enum Season
        WinterSummer
        Winter
        Summer
    End Enum

#Region "DATA INSERT FUNCTION"
    ''' <summary>
    ''' This fills one input table from the form for the normal-condition calculation. Each call
    ''' writes every field again.
    ''' </summary>
    Private Sub SetDataExchanger_NormalCondition(MyDataTable As DataTable, ExchangerSerie As String, NominalExchangerSize As String)
        ' Density comes from the entered barometric pressure at 20 °C. The other two modes write a
        ' fixed 1.2 instead. CInt rounds to a whole number, so "1013.25" becomes 1013. Text that
        ' is not a number throws here, before anything is written.
        Dim mAirDensity As Double = AirDensity(CInt(txtBarometricPressure.Text), 20)

        SetData(MyDataTable, "I_Family", "SYMETIA")
        SetData(MyDataTable, "I_Product", "CFE")

        SetData(MyDataTable, "I_BaseSea", 0.0) 'm tengerszint felett
        SetData(MyDataTable, "I_BaseBar", txtBarometricPressure.Text)
        SetData(MyDataTable, "I_BaseDens", mAirDensity)
        SetData(MyDataTable, "I_BaseMode", 3)

        'First side
        SetData(MyDataTable, "I_Active1", 1)
        ' The text boxes with "W" in their names feed side 1 and those with "Z" feed side 2. The
        ' "T" box goes to the ZL field and the "A" box to the AL field. CInt rounds, so "1250.6"
        ' becomes 1251. A conversion error leaves the fields written so far in the table.
        SetData(MyDataTable, "I_AirflowZL1", CInt(txtiWT_Airflow.Text))
        SetData(MyDataTable, "I_AirflowAL1", CInt(txtiWA_Airflow.Text))
        SetData(MyDataTable, "I_AirmassZL1", 0.0) 'bemenő meleglevegő hőhozam [kW]
        SetData(MyDataTable, "I_AirmassAL1", 0.0) 'bemenő hidegebb levegő hőhozam [kW]
        ' Temperature and humidity are passed as raw text, not converted here as the airflows are.
        SetData(MyDataTable, "I_AirTleZL1", txtiWT_Temp.Text) 'bemenő meleglevegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeZL1", txtiWT_RH.Text) 'bemenő meleglevegő relatív Pavágása
        SetData(MyDataTable, "I_AirTleAL1", txtiWA_Temp.Text) 'bemenő hidegebb levegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeAL1", txtiWA_RH.Text) 'bemenő hidegebb levegő relatív Pavágása
        SetData(MyDataTable, "I_EtaZL1", 0) 'kicsapódó páramentesitési hatásfok előző hányad
        ' The same 350 Pa goes to all four inlets in every mode.
        SetData(MyDataTable, "I_AirPaZL1", 350.0) 'bemenő meleglevegő belépési segédnyomása[Pa]
        SetData(MyDataTable, "I_AirPaAL1", 350.0) 'bemenő hidegebbeéei levegő belépési segédnyomása [Pa]

        'Second side
        SetData(MyDataTable, "I_Active2", 1)
        SetData(MyDataTable, "I_AirflowZL2", CInt(txtiZT_Airflow.Text))
        SetData(MyDataTable, "I_AirflowAL2", CInt(txtiZA_Airflow.Text))
        SetData(MyDataTable, "I_AirmassZL2", 0.0) 'bemenő meleglevegő hőhozam [kW]
        SetData(MyDataTable, "I_AirmassAL2", 0.0) 'bemenő hidegebb levegő hőhozam [kW]
        SetData(MyDataTable, "I_AirTleZL2", txtiZT_Temp.Text) 'bemenő meleglevegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeZL2", txtiZT_RH.Text) 'bemenő meleglevegő relatív Pavágása
        SetData(MyDataTable, "I_AirTleAL2", txtiZA_Temp.Text) 'bemenő hidegebb levegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeAL2", txtiZA_RH.Text) 'bemenő hidegebb levegő relatív Pavágása
        SetData(MyDataTable, "I_EtaZL2", 0) 'kicsapódó páramentesitési hatásfok előző hányad
        SetData(MyDataTable, "I_AirPaZL2", 350.0) 'bemenő meleglevegő belépési segédnyomása[Pa]
        SetData(MyDataTable, "I_AirPaAL2", 350.0) 'bemenő hidegebbeéei levegő belépési segédnyomása [Pa]

        SetData(MyDataTable, "I_Serie", ExchangerSerie)
        SetData(MyDataTable, "I_Bypass", 0)
        SetData(MyDataTable, "I_PTQta", 1)
        SetData(MyDataTable, "I_MatPlate", 0)
        SetData(MyDataTable, "I_MatFra", 0)
        ' Only this mode skips I_PTSize when the size is empty. The EN 308 and standard modes
        ' always write it, even when it is empty.
        If NominalExchangerSize <> "" Then SetData(MyDataTable, "I_PTSize", NominalExchangerSize)
        ' CDbl keeps decimals, so the width is not rounded like the airflows.
        SetData(MyDataTable, "I_PTLen", CDbl(txtExchanger_Width.Text))

        SetData(MyDataTable, "I_BypDmp", 0)
        SetData(MyDataTable, "I_BypWidth", 0)
        SetData(MyDataTable, "I_BypVelo", 0)
    End Sub

    Private Sub SetDataExchanger_Norm308(MyDataTable As DataTable, ExchangerSerie As String, NominalExchangerSize As String)

        SetData(MyDataTable, "I_Family", "SYMETIA")
        SetData(MyDataTable, "I_Product", "CFE")

        SetData(MyDataTable, "I_BaseSea", 0.0) 'm tengerszint felett
        SetData(MyDataTable, "I_BaseBar", txtBarometricPressure.Text)
        ' The pressure comes from the form, but the density stays at 1.2 rather than being derived
        ' from that pressure.
        SetData(MyDataTable, "I_BaseDens", 1.2)
        SetData(MyDataTable, "I_BaseMode", 3)

        'First side
        SetData(MyDataTable, "I_Active1", 1)
        SetData(MyDataTable, "I_AirflowZL1", CInt(txtiWT_Airflow.Text))
        SetData(MyDataTable, "I_AirflowAL1", CInt(txtiWA_Airflow.Text))
        SetData(MyDataTable, "I_AirmassZL1", 0.0) 'bemenő meleglevegő hőhozam [kW]
        SetData(MyDataTable, "I_AirmassAL1", 0.0) 'bemenő hidegebb levegő hőhozam [kW]
        ' EN 308 fixes the first side at 5 °C/90 % and 25 °C/50 %. The second side still takes the
        ' temperatures and humidities typed on the form.
        SetData(MyDataTable, "I_AirTleZL1", 5) 'bemenő meleglevegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeZL1", 90) 'bemenő meleglevegő relatív Pavágása
        SetData(MyDataTable, "I_AirTleAL1", 25) 'bemenő hidegebb levegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeAL1", 50) 'bemenő hidegebb levegő relatív Pavágása
        SetData(MyDataTable, "I_EtaZL1", 0) 'kicsapódó páramentesitési hatásfok előző hányad
        SetData(MyDataTable, "I_AirPaZL1", 350.0) 'bemenő meleglevegő belépési segédnyomása[Pa]
        SetData(MyDataTable, "I_AirPaAL1", 350.0) 'bemenő hidegebbeéei levegő belépési segédnyomása [Pa]

        'Second side
        SetData(MyDataTable, "I_Active2", 1)
        SetData(MyDataTable, "I_AirflowZL2", CInt(txtiZT_Airflow.Text))
        SetData(MyDataTable, "I_AirflowAL2", CInt(txtiZA_Airflow.Text))
        SetData(MyDataTable, "I_AirmassZL2", 0.0) 'bemenő meleglevegő hőhozam [kW]
        SetData(MyDataTable, "I_AirmassAL2", 0.0) 'bemenő hidegebb levegő hőhozam [kW]
        SetData(MyDataTable, "I_AirTleZL2", txtiZT_Temp.Text) 'bemenő meleglevegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeZL2", txtiZT_RH.Text) 'bemenő meleglevegő relatív Pavágása
        SetData(MyDataTable, "I_AirTleAL2", txtiZA_Temp.Text) 'bemenő hidegebb levegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeAL2", txtiZA_RH.Text) 'bemenő hidegebb levegő relatív Pavágása
        SetData(MyDataTable, "I_EtaZL2", 0) 'kicsapódó páramentesitési hatásfok előző hányad
        SetData(MyDataTable, "I_AirPaZL2", 350.0) 'bemenő meleglevegő belépési segédnyomása[Pa]
        SetData(MyDataTable, "I_AirPaAL2", 350.0) 'bemenő hidegebbeéei levegő belépési segédnyomása [Pa]

        SetData(MyDataTable, "I_Serie", ExchangerSerie)
        SetData(MyDataTable, "I_Bypass", 0)
        SetData(MyDataTable, "I_PTQta", 1)
        SetData(MyDataTable, "I_MatPlate", 0)
        SetData(MyDataTable, "I_MatFra", 0)
        SetData(MyDataTable, "I_PTSize", NominalExchangerSize)
        SetData(MyDataTable, "I_PTLen", CDbl(txtExchanger_Width.Text))

        SetData(MyDataTable, "I_BypDmp", 0)
        SetData(MyDataTable, "I_BypWidth", 0)
        SetData(MyDataTable, "I_BypVelo", 0)
    End Sub

    Private Sub SetDataExchanger_StandardCondition(MyDataTable As DataTable, ExchangerSerie As String, NominalExchangerSize As String)
        SetData(MyDataTable, "I_Family", "SYMETIA")
        SetData(MyDataTable, "I_Product", "CFE")

        SetData(MyDataTable, "I_BaseSea", 0.0) 'm tengerszint felett
        ' Standard mode ignores the pressure text box. Here only the airflows, the series, the
        ' size and the width come from the user.
        SetData(MyDataTable, "I_BaseBar", 1013.25)
        SetData(MyDataTable, "I_BaseDens", 1.2)
        SetData(MyDataTable, "I_BaseMode", 3)

        'First side
        SetData(MyDataTable, "I_Active1", 1)
        SetData(MyDataTable, "I_AirflowZL1", CInt(txtiWT_Airflow.Text))
        SetData(MyDataTable, "I_AirflowAL1", CInt(txtiWA_Airflow.Text))
        SetData(MyDataTable, "I_AirmassZL1", 0.0) 'bemenő meleglevegő hőhozam [kW]
        SetData(MyDataTable, "I_AirmassAL1", 0.0) 'bemenő hidegebb levegő hőhozam [kW]
        SetData(MyDataTable, "I_AirTleZL1", 20) 'bemenő meleglevegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeZL1", 50) 'bemenő meleglevegő relatív Pavágása
        SetData(MyDataTable, "I_AirTleAL1", 20) 'bemenő hidegebb levegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeAL1", 50) 'bemenő hidegebb levegő relatív Pavágása
        SetData(MyDataTable, "I_EtaZL1", 0) 'kicsapódó páramentesitési hatásfok előző hányad
        SetData(MyDataTable, "I_AirPaZL1", 350.0) 'bemenő meleglevegő belépési segédnyomása[Pa]
        SetData(MyDataTable, "I_AirPaAL1", 350.0) 'bemenő hidegebbeéei levegő belépési segédnyomása [Pa]

        'Second side
        SetData(MyDataTable, "I_Active2", 1)
        SetData(MyDataTable, "I_AirflowZL2", CInt(txtiZT_Airflow.Text))
        SetData(MyDataTable, "I_AirflowAL2", CInt(txtiZA_Airflow.Text))
        SetData(MyDataTable, "I_AirmassZL2", 0.0) 'bemenő meleglevegő hőhozam [kW]
        SetData(MyDataTable, "I_AirmassAL2", 0.0) 'bemenő hidegebb levegő hőhozam [kW]
        SetData(MyDataTable, "I_AirTleZL2", 20) 'bemenő meleglevegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeZL2", 50) 'bemenő meleglevegő relatív Pavágása
        SetData(MyDataTable, "I_AirTleAL2", 20) 'bemenő hidegebb levegő Témperaturája [°C]
        SetData(MyDataTable, "I_AirRfeAL2", 50) 'bemenő hidegebb levegő relatív Pavágása
        SetData(MyDataTable, "I_EtaZL2", 0) 'kicsapódó páramentesitési hatásfok előző hányad
        SetData(MyDataTable, "I_AirPaZL2", 350.0) 'bemenő meleglevegő belépési segédnyomása[Pa]
        SetData(MyDataTable, "I_AirPaAL2", 350.0) 'bemenő hidegebbeéei levegő belépési segédnyomása [Pa]

        SetData(MyDataTable, "I_Serie", ExchangerSerie)
        SetData(MyDataTable, "I_Bypass", 0)
        SetData(MyDataTable, "I_PTQta", 1)
        SetData(MyDataTable, "I_MatPlate", 0)
        SetData(MyDataTable, "I_MatFra", 0)
        SetData(MyDataTable, "I_PTSize", NominalExchangerSize)
        SetData(MyDataTable, "I_PTLen", CDbl(txtExchanger_Width.Text))

        SetData(MyDataTable, "I_BypDmp", 0)
        SetData(MyDataTable, "I_BypWidth", 0)
        SetData(MyDataTable, "I_BypVelo", 0)
    End Sub
#End Region 'DATA INSERT FUNCTIONS

#Region "Save, load and save to excel results"
    ''' <summary>
    ''' An existing file is deleted before the content is built, so an error later leaves no file at
    ''' that path.
    ''' </summary>
    Private Sub SaveToFile(sFileName As String)
        Try
            If IO.File.Exists(sFileName) Then Kill(sFileName)

            Dim sContent As New Text.StringBuilder()

            Dim MyStrDataTable As DataTable
            MyStrDataTable = grdInput.DataSource

            For Each row As DataRow In MyStrDataTable.Rows
                Dim rValue = row.Item(1)
                ' Rows with a null or empty value are not written. Column 0 is the field name and
                ' column 1 is the value.
                If Not IsDBNull(rValue) Then
                    If rValue.ToString.Length > 0 Then
                        AddField(sContent, row.Item(0).ToString(), rValue)
                    End If
                End If 'If Not IsDBNull(rValue)
            Next 'For Each row As DataRow In MyStrDataTable.Rows
            IO.File.WriteAllText(sFileName, sContent.ToString())

        Catch ex As Exception
            ' Errors only show a message box, and the caller is not told that saving failed.
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region  'Save, load and save to excel results

#Region "Button management"
    Private Sub btnBar_ProgrammaInfo_Click(sender As Object, e As EventArgs) Handles btnBar_ProgrammaInfo.Click
        frmProgramInfo.ShowDialog()
    End Sub

    Private Sub btnBar_ProgramUpdate_Click(sender As Object, e As EventArgs) Handles btnBar_ProgramUpdate.Click
        Web_update.Main()
    End Sub

    Private Sub btnBar_WebSite_Click(sender As Object, e As EventArgs) Handles btnBar_WebSite.Click
        Try
            ' The same site as the link on frmProgramInfo.
            Process.Start("http://www.symetia.example")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnBar_OpenTalrarioBase_Click(sender As Object, e As EventArgs) Handles btnBar_OpenTalrarioBase.Click
        Try
            ' The workbook that frmMAIN_Load reads, opened with the program associated with .xlsx.
            Process.Start(My.Application.Info.DirectoryPath & "\Lib\Symetia\TalrarioBase.xlsx")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnBar_ResultToExcel_Click(sender As Object, e As EventArgs) Handles btnBar_ResultToExcel.Click
        Try
            ' The relative path puts the file in the current working directory and overwrites any
            ' earlier Calculation.xlsx there.
            grdOutput.ExportToXlsx("Calculation.xlsx")
            ' This opens the file with whatever program Windows has associated with .xlsx.
            Process.Start("Calculation.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region 'Button management

End Class
End Namespace
