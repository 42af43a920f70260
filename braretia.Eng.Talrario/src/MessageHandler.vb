''' <summary>
''' Maps a numeric result code to a fixed English message with one Select Case: codes 0 to 11
''' describe input and calculation outcomes, 100 to 102 the security and licence checks and an empty
''' result, and 9000 upward engine, DLL, service and system failures. Any code without a case,
''' including gaps such as 12, 9013 or 9100 and any negative number, returns "Unknown error".
''' TalrarioEngine.MessageText passes its argument straight here, so the codes its other methods
''' return, such as 1, 2, 3, 102, 9006, 9007, 9014 and 9999, each find their text in this table.
''' </summary>
Friend Class MessageHandler
    Friend Shared Function MessageStore(ByVal iMsgID As Integer) As String
        Select Case iMsgID
            Case 0
                Return "No Error"
            Case 1 : Return "Invalid Family / Product definition"
            Case 2 : Return "Errors on calculation, see each exchanger message text"
            Case 3 : Return "Warnings, see each exchanger message text"
            Case 4 : Return "Wrong exchanger size given"
            Case 5 : Return "Bypass mode not allowed"
            Case 6 : Return "Plates quality missing"
            Case 7 : Return "Frame quality missing"
            Case 8 : Return "Block length out of range"
            Case 9 : Return "Bypass Damper not supplied"
            Case 10 : Return "Density Mode not allowed"
            Case 11 : Return "Invalid Exchanger Series"

            Case 100 : Return "Security string not correct"
            Case 101 : Return "End of license period reached"
            Case 102 : Return "No result"

            Case 9000 : Return "Cannot create core engine"
            Case 9001 : Return "Calculation DLL file not found"
            Case 9002 : Return "Calculation DLL not initialized"
            Case 9003 : Return "Error on initialize calculation DLL"
            Case 9004 : Return "Cannot load calculation DLL"
            Case 9005 : Return "Error on execute calculation method in calculation DLL"
            Case 9006 : Return "DLL path not found"
            Case 9007 : Return "Error to read DLL path"
            Case 9008 : Return "Price calculation file not found"
            Case 9009 : Return "Module not initialized"
            Case 9010 : Return "Cannot save calculation"
            Case 9011 : Return "Cannot create pipes on core engine"
            Case 9012 : Return "System error on creating core engine"

            Case 9014 : Return "Service not started"
            Case 9101 : Return "Cannot connect application database, program will abort"

            Case 9999 : Return "System error"
        End Select
        Return "Unknown error"
    End Function
End Class
