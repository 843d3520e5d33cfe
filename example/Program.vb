''' <summary>
''' Loads a GenerallPayrollDataSet from the XML file named by the first argument and prints one line
''' per GenPayFinal row. An optional second argument is looked up by PlantID, and a Nothing result
''' is reported as no match.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim data As GenerallPayrollDataSet = New GenerallPayrollDataSet()
        data.ReadXml(args(0))
        For Each row As GenerallPayrollDataSet.GenPayFinalRow In data.GenPayFinal
            Console.WriteLine(Describe(row))
        Next
        If args.Length > 1 Then
            Dim found As GenerallPayrollDataSet.GenPayFinalRow = data.GenPayFinal.FindByPlantID(args(1))
            If found Is Nothing Then
                Console.WriteLine("No row has PlantID " & args(1))
            Else
                Console.WriteLine("Found: " & Describe(found))
            End If
        End If
    End Sub

    Function Describe(ByVal row As GenerallPayrollDataSet.GenPayFinalRow) As String
        ' Null columns are checked first because their typed getters throw instead of returning a
        ' value.
        Dim name As String = If(row.IsEmployeeNameNull(), "(no name)", row.EmployeeName)
        Dim amount As String = If(row.IsNetAmountNull(), "(no amount)", row.NetAmount.ToString())
        Return row.PlantID & "  " & name & "  " & amount
    End Function
End Module
