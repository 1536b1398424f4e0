''' <summary>
''' Tests NETranslate in both directions between the dsNE operator tables and the DataSet1 filing.
''' NE2XML builds a filing from SampleNE, XML2NE reads a filing back into a fresh dsNE, and Contents
''' compares the two datasets as text. SampleNE and Contents are also used by the import and service
''' tests for their own round trips. Other tests edit the filing between the two calls to check how
''' XML2NE folds pressure readings and maps dispositions and EOR wells, and which inputs make either
''' direction throw.
''' </summary>
Public Class TranslateTests

    ''' <summary>
    ''' Operator data of one company: a lease, a disposal well with two days of pressures and an
    ''' EOR project with one well.
    ''' </summary>
    Friend Shared Function SampleNE() As dsNE
        Dim ds As New dsNE
        Dim comp = ds.Company.NewCompanyRow
        comp.CompanyID = "C100"
        comp.ReportPeriod = "11/2026"
        ds.Company.AddCompanyRow(comp)
        Dim prod = ds.Production.NewProductionRow
        ' ItemArray sets columns by position, so each array must follow the table's column order
        ' and count. Some of these values are read back by name later: BUY1 and 5 for oil, 60, INJ
        ' and SWD-9 for water, and BUY2, 800, 50 and 10 for gas.
        prod.ItemArray = New Object() {"L-7", True, "North lease", 1, 2, 30, 40, 500, "BUY1", 450, 5, "3", 85, 60, "INJ", "SWD-9", 3, DBNull.Value, 28, 900, 800, "BUY2", 50, 10}
        ds.Production.AddProductionRow(prod)
        Dim disposal = ds.Disposal.NewDisposalRow
        ' SWD-9 is the disposal well named in the lease row as the water's destination.
        disposal.ItemArray = New Object() {"SWD-9", "Disposal 9", True, 1200}
        ds.Disposal.AddDisposalRow(disposal)
        ' Each day leaves one pressure column empty, and XML2NE must keep those nulls.
        For Each activity As Object() In {New Object() {"SWD-9", New Date(2026, 11, 1), 500, 20, DBNull.Value}, New Object() {"SWD-9", New Date(2026, 11, 2), 510, DBNull.Value, 7}}
            Dim row = ds.DisposalActivity.NewDisposalActivityRow
            row.ItemArray = activity
            ds.DisposalActivity.AddDisposalActivityRow(row)
        Next
        Dim project = ds.Injection.NewInjectionRow
        ' The project's first value, 12, is what links it to the well row.
        project.ItemArray = New Object() {12, "Flood 12", True, 4, 1, 3000}
        ds.Injection.AddInjectionRow(project)
        Dim well = ds.InjectionWells.NewInjectionWellsRow
        ' The last value is DBNull, so the well's LongString must stay null after the round trip.
        well.ItemArray = New Object() {12, "W-1", "Well 1", New Date(2026, 11, 5), 900, 100, DBNull.Value}
        ds.InjectionWells.AddInjectionWellsRow(well)
        Return ds
    End Function

    ''' <summary>
    ''' Each table's rows as text, in key order, to compare two datasets.
    ''' </summary>
    Friend Shared Function Contents(ByVal ds As DataSet) As String()
        ' DataTable.Select with an empty filter returns every row, sorted here by the primary key
        ' columns, so insertion order does not matter. Each row becomes its values joined by
        ' commas.
        Return ds.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName & ": " & String.Join(" | ",
            t.Select("", String.Join(", ", t.PrimaryKey.Select(Function(c) c.ColumnName))).Select(Function(r) String.Join(",", r.ItemArray.Select(Function(v) Convert.ToString(v)))))).ToArray()
    End Function

    <Fact>
    Public Sub NE2XMLThenXML2NEGivesBackTheOperatorData()
        Dim source As dsNE = SampleNE()
        Dim statuses As New List(Of String)
        ' The statuses are collected to check the order and the row messages the translation
        ' reports.
        Dim handler As NETranslate.TranslateStatusEventHandler = Sub(s) statuses.Add(s)
        AddHandler NETranslate.TranslateStatus, handler
        Try
            Dim filing As DataSet1 = NETranslate.NE2XML(source)
            Dim back As New dsNE
            NETranslate.XML2NE(filing, back)
            Assert.Equal(Contents(source), Contents(back))
            ' The library's check runs on what Import writes, disposal well included.
            Call New eReportFactory().CheckDS(filing)
        Finally
            RemoveHandler NETranslate.TranslateStatus, handler
        End Try
        ' Disposal is loaded before Production and Injection, and only the first two report a row.
        Assert.Equal({"Loading Disposal data", "Loading Disposal data, row: 1", "Loading Production data", "Loading Production data, row: 1", "Loading Injection data"}, statuses)
    End Sub

    <Fact>
    Public Sub XML2NEFoldsPressureRowsOfOneDateIntoOneActivityRow()
        Dim filing As DataSet1 = NETranslate.NE2XML(SampleNE())
        Dim press = filing.tblXMLInjPress
        ' A reading without a date is skipped; two readings of 1 November become one row.
        Dim undated = press.NewtblXMLInjPressRow
        ' The undated reading joins the same injection as the first pressure row.
        undated.ForeignKey = press.Rows(0)("ForeignKey")
        undated.InjPressLoc = "Tubing"
        undated.InjPressMax = 1
        press.AddtblXMLInjPressRow(undated)
        Dim back As New dsNE
        NETranslate.XML2NE(filing, back)

        ' The en-US culture fixes the date text. An empty field marks a pressure that was null.
        Assert.Equal({"SWD-9,11/1/2026 12:00:00 AM,500,20,", "SWD-9,11/2/2026 12:00:00 AM,510,,7"},
                     back.DisposalActivity.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(",", r.ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.GetCultureInfo("en-US"))))).ToArray())
    End Sub

    <Fact>
    Public Sub XML2NEMapsDispositionsAndEORWells()
        Dim filing As DataSet1 = NETranslate.NE2XML(SampleNE())
        For Each disp As DataSet1.tblXMLDispositionRow In filing.tblXMLDisposition.Rows
            ' The 10.5 on the BUY1 sale is expected back as 10 in OilSold.
            If disp.DispType = "Sold" AndAlso disp.DispBuyerID = "BUY1" Then disp.DispQuantity = 10.5D
        Next
        Dim eor As DataSet1.tblXMLFacilityRow = filing.tblXMLFacility.Rows.Cast(Of DataSet1.tblXMLFacilityRow)().Single(Function(f) f.FacType = "EOR")
        ' A gas injection added to the EOR facility must not reach WaterQty.
        Dim gas = filing.tblXMLInjection.NewtblXMLInjectionRow
        gas.ForeignKey = eor.PrimaryKey
        gas.InjFluid = "Gas"
        gas.InjQuantity = 77
        filing.tblXMLInjection.AddtblXMLInjectionRow(gas)
        Dim back As New dsNE
        NETranslate.XML2NE(filing, back)

        Dim lease As dsNE.ProductionRow = back.Production.Rows(0)
        ' 10.5 rounds to the even neighbour; the adjustment keeps its code.
        Assert.Equal(New Object() {"BUY1", 10, "3", 5}, New Object() {lease.OilPurchaser, lease.OilSold, lease.OilAdjCode, lease.OilAdj})
        Assert.Equal(New Object() {"BUY2", 800, 50, 10}, New Object() {lease.GasPurchaser, lease.GasSold, lease.GasUsed, lease.GasFlared})
        Assert.Equal(New Object() {60, "INJ", "SWD-9"}, New Object() {lease.WaterProd, lease.WaterDispCode, lease.WaterDispFacNo})
        ' Only water injection is read into the project.
        Dim project As dsNE.InjectionRow = back.Injection.Rows(0)
        Assert.Equal(New Object() {12, 4, 1, 3000}, New Object() {project.ProjectID, project.WellsAI, project.WellsSI, project.WaterQty})
        Dim well As dsNE.InjectionWellsRow = project.GetChildRows("InjectionInjectionWells").Single()
        Assert.Equal(New Object() {"W-1", New Date(2026, 11, 5), 900, 100, True}, New Object() {well.WellID, well.InjPressDate, well.TubingString, well.TubingCasing, well.IsLongStringNull})
    End Sub

    <Fact>
    Public Sub TranslationsRefuseDataWithoutFacilitiesOrCompanyOrWithARepeatedLease()
        Dim empty As New DataSet1
        ' An empty filing throws a plain Exception with this message.
        Dim ex = Assert.Throws(Of Exception)(Sub() NETranslate.XML2NE(empty, New dsNE))
        Assert.Equal("NETranslate.XML2NE: No facilities in dataset", ex.Message)
        Dim repeated As DataSet1 = NETranslate.NE2XML(SampleNE())
        ' A second facility with the lease's FacID L-7 makes one Production row impossible to add,
        ' and the error reports the count.
        Dim lease = repeated.tblXMLFacility.NewtblXMLFacilityRow
        lease.ForeignKey = repeated.tblXMLCompany.Rows(0)("PrimaryKey")
        lease.FacID = "L-7"
        lease.FacType = "Prod"
        repeated.tblXMLFacility.AddtblXMLFacilityRow(lease)
        ex = Assert.Throws(Of Exception)(Sub() NETranslate.XML2NE(repeated, New dsNE))
        Assert.Equal("NETranslate.XML2NE: Production rows that could not be added: 1", ex.Message)
        Dim noCompany As dsNE = SampleNE()
        ' Without a company row, NE2XML throws, and only the start of its message is checked.
        noCompany.Company.Clear()
        ex = Assert.Throws(Of Exception)(Sub() NETranslate.NE2XML(noCompany))
        Assert.StartsWith("NETranslate.NE2XML: Company record is missing", ex.Message)
    End Sub

End Class
