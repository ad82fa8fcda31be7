Imports Xunit
Imports JaltaDor

''' <summary>
''' The read code rules the audit rests on: trigger groups, the Where text in DataTable.Select,
''' % codes, quotes, category names, the empty category; and the patient label of TreeInfo.
''' </summary>
Public Class ReadCodeListTests

    ''' <summary>
    ''' A table shaped like RCData's Readcodes and Triggers: the column is spelled "Readcode".
    ''' </summary>
    Private Shared Function CodeTable(ByVal ParamArray codes As String()) As DataTable
        Dim table As New DataTable("Readcodes")
        table.Columns.Add("Readcode", GetType(String))
        For Each code As String In codes
            table.Rows.Add(code)
        Next
        Return table
    End Function

    Private Shared Function Selected(ByVal table As DataTable, ByVal where As String) As String()
        Dim codes As New List(Of String)
        For Each row As DataRow In table.Select(where)
            codes.Add(CStr(row("Readcode")))
        Next
        codes.Sort(StringComparer.Ordinal)
        Return codes.ToArray
    End Function

    <Fact>
    Public Sub TriggerGroupsSelectOnlyTheirOwnCodes()
        ' As InitAudit fills SVToolMain.QueryReadcodes: one service per group.
        Dim query As New readCodeList
        query.AddTrigger("Alcohol Users", 1, "9k1..")
        query.AddTrigger("Incident", 2, "9k2..", "9k20.")
        query.AddTrigger("Deducted", 3, "8H35.")
        Dim triggers As DataTable = CodeTable("9k1..", "9k2..", "9k20.", "8H35.", "E2500")

        Assert.Equal(New String() {"9k1.."}, Selected(triggers, query.GetTriggerWhere(1)))
        Assert.Equal(New String() {"9k2..", "9k20."}, Selected(triggers, query.GetTriggerWhere(2)))
        Assert.Equal(New String() {"8H35."}, Selected(triggers, query.GetTriggerWhere(3)))
        Assert.Equal(New String() {"8H35.", "9k1..", "9k2..", "9k20."}, Selected(triggers, query.GetTriggerWhere()))
        Assert.Equal(query.GetTriggerWhere(), query.GetTriggerWhere(0))
        Assert.Equal(2, query.TriggerCount(2))
        Assert.Equal(4, query.TriggerCount())
    End Sub

    <Fact>
    Public Sub ServiceTriggersAndReadCodesPassIntoTheQueryList()
        ' A service's own list, read back through GetTriggers(0) and GetReadCodes as
        ' EnhancedService.Triggers and AuditReadCodes do, and joined as InitAudit joins them.
        Dim service As New readCodeList
        service.AddTrigger("9k2..")
        service.Add("service", "start", 1, "9k2..")
        service.Add("Diagnosis", "prosthetic mitral valve", 0, "79102", "79103")
        service.Add("Diagnosis", "Nephrotic syndrome", 0, "K01%")

        Dim query As New readCodeList
        query.AddTrigger("Anti-Coagulation", 1, service.GetTriggers(0))
        query.Add(True, "", 0, service.GetReadCodes())

        Assert.Equal(1, query.TriggerCount(1))
        Assert.Equal(4, query.ReadCodeCount())
        Dim readcodes As DataTable = CodeTable("9k2..", "79102", "79103", "K0100", "K1000", "G573.")
        Assert.Equal(New String() {"79102", "79103", "9k2..", "K0100"}, Selected(readcodes, query.GetWhere()))
    End Sub

    <Fact>
    Public Sub WhereSelectsTheCategorysRows()
        Dim codes As New readCodeList
        codes.Add("Diagnosis", "Alcohol abuse - unspecified", 0, "E2500")
        codes.Add("Diagnosis", "Alcohol dependence syndrome", 0, "E23..")
        codes.Add("Consumption", "", 0, "136%")
        codes.Add("Detox", "In-house counselling", 1, "9NJ1.")
        codes.Add("Quoted", "", 0, "1'2..")
        Dim readcodes As DataTable = CodeTable("E2500", "E23..", "E2300", "136..", "1362.", "13Z..", "9NJ1.", "1'2..", "12...")

        Assert.Equal(New String() {"E23..", "E2500"}, Selected(readcodes, codes.GetWhere("Diagnosis")))
        ' % gives LIKE: every code under 136, and nothing else.
        Assert.Equal(New String() {"136..", "1362."}, Selected(readcodes, codes.GetWhere("Consumption")))
        ' A quote in a code is doubled, so the filter parses and finds the code.
        Assert.Equal(New String() {"1'2.."}, Selected(readcodes, codes.GetWhere("Quoted")))
        ' Category names are matched without regard to case ("detox" and "Detox" both occur).
        Assert.Equal(New String() {"9NJ1."}, Selected(readcodes, codes.GetWhere("detox")))
        Assert.Equal(codes.GetWhere("Detox"), codes.GetWhere("DETOX"))
        ' No argument means every category.
        Assert.Equal(New String() {"1'2..", "136..", "1362.", "9NJ1.", "E23..", "E2500"}, Selected(readcodes, codes.GetWhere()))
    End Sub

    <Fact>
    Public Sub CategoryWithoutCodesMatchesNothing()
        ' An empty filter would select every row, so a category with no codes must not give one.
        Dim codes As New readCodeList
        codes.Add("Diagnosis", "", 0, "E2500")
        Dim readcodes As DataTable = CodeTable("E2500", "", "136..")

        Assert.Empty(Selected(readcodes, codes.GetWhere("ManPlan")))
        Assert.Empty(Selected(readcodes, New readCodeList().GetWhere()))
        Assert.Empty(Selected(readcodes, New readCodeList().GetTriggerWhere()))
    End Sub

    <Fact>
    Public Sub FlagsAndDescriptionsFollowTheCodesTheWhereSelects()
        ' As hi_AlcoholUsers sets its cycle: 1 extends an episode, 2 completes it.
        Dim codes As New readCodeList
        codes.Add("Cycle", "continue", 1, "9k1..")
        codes.SetTermID("9k1..", "YanNQ")
        codes.Add("Cycle", "close", 2, "9k12.")
        codes.SetTermID("9k12.", "YanOX")
        codes.Add("Consumption", "Alcohol intake", 3, "136%")

        Assert.Equal(1, codes.GetFlag("9k1.."))
        Assert.Equal(2, codes.GetFlag("9k12."))
        Assert.Equal("9k12.", codes.GetSingleReadCode("cycle", 2))
        Assert.Equal("YanOX", codes.GetTermID(codes.GetSingleReadCode("Cycle", 2)))
        Assert.Equal("", codes.GetSingleReadCode("Cycle", 3))
        ' A row the LIKE selected is found under its % code.
        Assert.Equal(3, codes.GetFlag("1362."))
        Assert.Equal("Alcohol intake", codes.GetDescription("1362."))
        ' Unknown codes give 0 and "", which DoDateAudit replaces with the code itself.
        Assert.Equal(0, codes.GetFlag("E2500"))
        Assert.Equal("", codes.GetDescription("E2500"))
        Assert.Equal("", codes.GetTermID("E2500"))
    End Sub

    <Fact>
    Public Sub NodeTextIsThePatientLabelTheServicesBuild()
        Dim table As New DataTable
        For Each name As String In New String() {"PatientKey", "Surname", "Forename", "CHINumber"}
            table.Columns.Add(name, GetType(String))
        Next
        table.Columns.Add("DateOfBirth", GetType(Date))
        table.Columns.Add("IsDeducted", GetType(Boolean))
        Dim row As DataRow = table.Rows.Add("P1", "Smith", "John", "1234567890", New Date(1980, 3, 5), False)
        Dim initialESDate As New Date(2023, 4, 1)

        ' EnhancedService.DoAudit's tag, and hi_AlcoholUsers' label built by hand from it.
        Dim pInfo As New TreeInfo(row, "Alcohol Users")
        Dim byHand As String = initialESDate.ToString("dd/MM/yyyy") & " - " & pInfo.NodeText()
        Assert.Equal("01/04/2023 - Smith, John; DOB: 05/03/1980; CHI: 1234567890", byHand)
        Assert.Equal(byHand, pInfo.NodeText(initialESDate, ""))

        ' hi_AntiCoagulation's tag gives the same label for the same patient; a suffix follows it.
        Dim nodeInfo As New TreeInfo("Smith", "John", New Date(1980, 3, 5), "1234567890", "P1", "Anti-Coagulation")
        Assert.Equal(byHand, nodeInfo.NodeText(initialESDate, ""))
        Assert.Equal(byHand & " (stopped)", nodeInfo.NodeText(initialESDate, " (stopped)"))

        ' Without a CHI number the CHI part is left out.
        row("CHINumber") = DBNull.Value
        Assert.Equal("01/04/2023 - Smith, John; DOB: 05/03/1980", New TreeInfo(row, "Alcohol Users").NodeText(initialESDate, ""))
    End Sub
End Class
