''' <summary>
''' The program's start builds frmMAIN and reads the exchanger types from the shipped
''' workbook (the Load that calls ReadExcelData stays behind its expiry guard).
''' </summary>
Public Class ProgramStartTests

    <Fact>
    Public Sub NewMainFormBuildsControlsAndSettingsAndReadsTheTypes()
        Using oForm As frmMAIN = NewMainForm()
            Assert.True(oForm.Controls.Contains(oForm.TileControl1))
            Assert.Equal("---", oForm.txtErr.Text)

            Dim oSettings As Data_ProgramSettings = GetPrivate(oForm, "_ProgramSettings")
            ' Each of the 12 settings entries must match the property of the same name on the
            ' form's settings object, compared as numbers.
            Assert.Equal(12, modCommon.ProgramSettingsDictionary.Count)
            For Each kvp As KeyValuePair(Of String, Object) In modCommon.ProgramSettingsDictionary
                Assert.Equal(CDbl(kvp.Value), CDbl(CallByName(oSettings, kvp.Key, CallType.Get)))
            Next

            ' The shipped workbook yields 20 exchanger types; TS-600 is checked field by field.
            Assert.Equal(20, modCommon.ListWTWXTypes.Count)
            Dim oType As Data_ExchangerTypes = modCommon.ListWTWXTypes.Find(Function(p) p.WTWX_Type = "TS-600")
            Assert.Equal(1200.0, oType.WTWX_Lengte)
            Assert.Equal(600.0, oType.WTWX_Hoogte)
            Assert.Equal(300.0, oType.WTWX_OpeningsHoogte)
            Assert.Equal(1200.0, oType.WTWX_MaxBreedte)
        End Using
    End Sub

    <Fact>
    Public Sub ReadExcelDataReturnsFalseWithoutWorkbook()
        ' The shipped workbook is read first, so the list is full before the failing read.
        modCommon.ReadExcelData(WorkbookFile, "PTBase", "")

        Assert.False(modCommon.ReadExcelData(IO.Path.Combine(DataPath, "Missing.xlsx"), "PTBase", ""))
        ' A failed read must leave the type list empty rather than keep the earlier types.
        Assert.Empty(modCommon.ListWTWXTypes)
    End Sub

End Class
