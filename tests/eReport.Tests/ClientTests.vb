Imports System.IO
Imports System.Xml

''' <summary>
''' Tests of the eReportFactory round trip (SaveXML then OpenXML), of CheckDS filling in rows, of
''' CheckNull, Settings, the singleton and the Code and Month list items. SampleFiling and
''' SaveToFile are also used by the import, service and translate tests.
''' </summary>
Public Class ClientTests

    ''' <summary>
    ''' A filing of one company with a production facility, its injection, pressure, inventory and
    ''' Facility2 rows.
    ''' </summary>
    Friend Shared Function SampleFiling() As DataSet1
        ' Each child row points at its parent by copying the parent's PrimaryKey into its
        ' ForeignKey. The tests later follow these links through the named relations, so a row
        ' given the wrong parent key shows up as a failed relation lookup.
        Dim ds As New DataSet1
        Dim comp = ds.tblXMLCompany.NewtblXMLCompanyRow
        comp.CompID = "C100"
        ds.tblXMLCompany.AddtblXMLCompanyRow(comp)
        Dim fac = ds.tblXMLFacility.NewtblXMLFacilityRow
        fac.ForeignKey = comp.PrimaryKey
        fac.FacID = "L-7"
        fac.FacType = "Prod"
        ' FacAmend is later expected in the saved file as the XML boolean text "true".
        fac.FacAmend = True
        fac.FacReportPeriod = "11/2026"
        ds.tblXMLFacility.AddtblXMLFacilityRow(fac)
        Dim prod = ds.tblXMLProduction.NewtblXMLProductionRow
        prod.ForeignKey = fac.PrimaryKey
        prod.ProdType = "Oil"
        prod.ProdQuantity = 120
        ds.tblXMLProduction.AddtblXMLProductionRow(prod)
        Dim disp = ds.tblXMLDisposition.NewtblXMLDispositionRow
        disp.ForeignKey = prod.PrimaryKey
        disp.DispType = "Sold"
        disp.DispQuantity = 100
        ds.tblXMLDisposition.AddtblXMLDispositionRow(disp)
        Dim inj = ds.tblXMLInjection.NewtblXMLInjectionRow
        inj.ForeignKey = fac.PrimaryKey
        inj.InjFluid = "Water"
        ds.tblXMLInjection.AddtblXMLInjectionRow(inj)
        Dim press = ds.tblXMLInjPress.NewtblXMLInjPressRow
        press.ForeignKey = inj.PrimaryKey
        press.InjPressLoc = "Tubing"
        ' A date with a time of day checks that both parts survive the round trip; the saved file
        ' must hold it as 2026-11-03T14:05:00.
        press.InjPressDate = New Date(2026, 11, 3, 14, 5, 0)
        press.InjPressMax = 500
        ds.tblXMLInjPress.AddtblXMLInjPressRow(press)
        ' The Facility2 branch (W-1 with its own injection and pressure rows) is a second tree
        ' under the same production facility. CheckDS is later expected to add two more pressure
        ' rows to it.
        Dim fac2 = ds.tblXMLFacility2.NewtblXMLFacility2Row
        fac2.ForeignKey = fac.PrimaryKey
        fac2.FacID = "W-1"
        ds.tblXMLFacility2.AddtblXMLFacility2Row(fac2)
        Dim inj2 = ds.tblXMLInjection2.NewtblXMLInjection2Row
        inj2.ForeignKey = fac2.PrimaryKey
        inj2.InjFluid = "Water"
        ds.tblXMLInjection2.AddtblXMLInjection2Row(inj2)
        Dim press2 = ds.tblXMLInjPress2.NewtblXMLInjPress2Row
        press2.ForeignKey = inj2.PrimaryKey
        ' Only the Tubing location is given, so CheckDS has the other two pressure locations to
        ' add.
        press2.InjPressLoc = "Tubing"
        ds.tblXMLInjPress2.AddtblXMLInjPress2Row(press2)
        Return ds
    End Function

    ''' <summary>
    ''' Writes the dataset through SaveXML to a new temp file encoded as UTF-8 and returns its path;
    ''' the file is left for the caller to read.
    ''' </summary>
    Friend Shared Function SaveToFile(ByVal ds As DataSet1) As String
        ' GetTempFileName creates an empty file; the XmlTextWriter opened on the same path
        ' overwrites it.
        Dim fn As String = Path.GetTempFileName()
        Call New eReportFactory().SaveXML(ds, New XmlTextWriter(fn, System.Text.Encoding.UTF8))
        Return fn
    End Function

    <Fact>
    Public Sub SaveXMLThenOpenXMLGivesBackTheRows()
        Dim fn As String = SaveToFile(SampleFiling())
        ' ds is Nothing before the call and used after it, so OpenXML is expected to create the
        ' dataset and hand it back through the argument.
        Dim ds As DataSet1 = Nothing
        Call New eReportFactory().OpenXML(ds, fn)

        Assert.Equal("C100", CType(ds.tblXMLCompany.Rows(0), DataSet1.tblXMLCompanyRow).CompID)
        Dim fac = ds.tblXMLFacility(0)
        ' Comparing two object arrays checks all four facility fields, the boolean and the period
        ' text included, in one assertion.
        Assert.Equal(New Object() {"L-7", "Prod", True, "11/2026"}, New Object() {fac.FacID, fac.FacType, fac.FacAmend, fac.FacReportPeriod})
        ' Going through the named relation checks that the production row is linked to this
        ' facility after reading, not only that it is present in its table.
        Dim prod As DataSet1.tblXMLProductionRow = fac.GetChildRows("tblXMLFacilitytblXMLProduction")(0)
        Assert.Equal(120, prod.ProdQuantity)
        Assert.Equal(100D, CType(prod.GetChildRows("tblXMLProductiontblXMLDisposition")(0), DataSet1.tblXMLDispositionRow).DispQuantity)
        Dim press As DataSet1.tblXMLInjPressRow = ds.tblXMLInjPress.Rows(0)
        Assert.Equal(New Date(2026, 11, 3, 14, 5, 0), press.InjPressDate)
        Assert.Equal("Water", CType(press.GetParentRow("tblXMLInjectiontblXMLInjPress"), DataSet1.tblXMLInjectionRow).InjFluid)
        Dim fac2 As DataSet1.tblXMLFacility2Row = ds.tblXMLFacility2.Rows(0)
        ' Facility2 must point back at the production facility both through ForeignKey and through
        ' its ParentKey column.
        Assert.Equal(fac.PrimaryKey, fac2.ForeignKey)
        Assert.Equal(fac.PrimaryKey, fac2("ParentKey"))
        Assert.Equal("Water", fac2.GettblXMLInjection2Rows(0).InjFluid)
        ' The pressure row is reached from Facility2 through Injection2, so both levels of the
        ' second tree must be linked after reading.
        Assert.Equal("Tubing", CType(fac2.GettblXMLInjection2Rows(0).GetChildRows("tblXMLInjection2tblXMLInjPress2")(0), DataSet1.tblXMLInjPress2Row).InjPressLoc)
    End Sub

    <Fact>
    Public Sub OpenXMLLinksEachChildToTheParentBeforeIt()
        Dim fn As String = Path.GetTempFileName()
        ' The raw XML has no namespace and two facilities. Each nested element must attach to the
        ' parent element that encloses it: B's production, disposition and inventory go under B,
        ' and A's production goes under A.
        File.WriteAllText(fn, "<eReport><Company><CompID>C1</CompID>" &
            "<Facility><FacID>A</FacID><Production><ProdType>Oil</ProdType></Production></Facility>" &
            "<Facility><FacID>B</FacID><Production><ProdType>Gas</ProdType><Disposition><DispType>Used</DispType></Disposition></Production>" &
            "<Inventory><InventoryType>SI</InventoryType></Inventory></Facility></Company></eReport>")
        Dim ds As DataSet1 = Nothing
        Call New eReportFactory().OpenXML(ds, fn)

        Assert.Equal(2, ds.tblXMLFacility.Rows.Count)
        Dim b As DataSet1.tblXMLFacilityRow = ds.tblXMLFacility(1)
        Assert.Equal("B", b.FacID)
        Dim prods = b.GetChildRows("tblXMLFacilitytblXMLProduction")
        ' Single() fails if more than one production were linked to B, so A's production must not
        ' have been attached to B.
        Assert.Equal("Gas", prods.Single()("ProdType"))
        Assert.Equal("Used", prods(0).GetChildRows("tblXMLProductiontblXMLDisposition").Single()("DispType"))
        Assert.Equal("SI", b.GetChildRows("tblXMLFacilitytblXMLInventory").Single()("InventoryType"))
        Assert.Equal("Oil", ds.tblXMLFacility(0).GetChildRows("tblXMLFacilitytblXMLProduction").Single()("ProdType"))
    End Sub

    <Fact>
    Public Sub SaveXMLWritesOnlyFacilitiesWithIdAndVisibleValues()
        Dim ds As DataSet1 = SampleFiling()
        ' This facility has a FacName but no FacID, so the save is expected to leave it out.
        Dim noId = ds.tblXMLFacility.NewtblXMLFacilityRow
        noId.ForeignKey = ds.tblXMLCompany.Rows(0)("PrimaryKey")
        noId.FacName = "no id"
        ds.tblXMLFacility.AddtblXMLFacilityRow(noId)
        Dim doc As New XmlDocument
        doc.Load(SaveToFile(ds))
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ' The saved file uses this namespace, so every XPath step needs the e prefix.
        ns.AddNamespace("e", "http://ereport.example/xml/eReport3_5.xsd")

        Assert.Equal(1, doc.SelectNodes("/e:eReport/e:Company/e:Facility", ns).Count)
        Assert.Equal("true", doc.SelectSingleNode("//e:Facility/e:FacAmend", ns).InnerText)
        ' Dates are written in the XML dateTime form, with no time zone offset.
        Assert.Equal("2026-11-03T14:05:00", doc.SelectSingleNode("//e:InjPress/e:InjPressDate", ns).InnerText)
        ' The key columns that link rows in the dataset must not appear in the file; the nesting
        ' of the elements carries those links instead.
        Assert.Empty(doc.SelectNodes("//e:PrimaryKey|//e:ForeignKey|//e:ParentKey", ns).Cast(Of XmlNode))
        ' The production row has no units, so no ProdUnits element is written.
        Assert.Null(doc.SelectSingleNode("//e:Production/e:ProdUnits", ns))
        ' The element order is fixed: the two set fields in this order, then the nested
        ' Disposition, with no empty elements between them.
        Assert.Equal("ProdType ProdQuantity Disposition", String.Join(" ", doc.SelectSingleNode("//e:Production", ns).ChildNodes.Cast(Of XmlNode).Select(Function(n) n.LocalName)))
    End Sub

    <Fact>
    Public Sub CheckDSAddsTheRowsAMinimalFilingNeeds()
        Dim ds As DataSet1 = SampleFiling()
        ' CheckDS changes ds in place; the rows it adds are read back through the same facility.
        Call New eReportFactory().CheckDS(ds)

        Dim fac = ds.tblXMLFacility(0)
        ' types lists one column of a facility's child rows, sorted, so the assertions do not
        ' depend on the order in which CheckDS adds rows.
        Dim types = Function(rel As String, col As String) fac.GetChildRows(rel).Select(Function(r) CStr(r(col))).OrderBy(Function(s) s).ToArray()
        ' Starting from one Oil production, CheckDS is expected to add a Gas and a Water
        ' production.
        Assert.Equal({"Gas", "Oil", "Water"}, types("tblXMLFacilitytblXMLProduction", "ProdType"))
        ' Injection starts with a single Water row and must gain Gas and N2.
        Assert.Equal({"Gas", "N2", "Water"}, types("tblXMLFacilitytblXMLInjection", "InjFluid"))
        Assert.Equal({"AI", "Gas_PR", "Gas_SI", "Oil_PR", "Oil_SI", "SI"}, types("tblXMLFacilitytblXMLInventory", "InventoryType"))
        ' disps keeps the order in which rows were added, unlike types, so existing dispositions
        ' come first.
        Dim disps = Function(prodType As String) fac.GetChildRows("tblXMLFacilitytblXMLProduction").Where(Function(p) p("ProdType") = prodType).Single() _
            .GetChildRows("tblXMLProductiontblXMLDisposition").Select(Function(r) CStr(r("DispType"))).ToArray()
        ' Oil keeps its Sold row and gains one with DispType "1".
        Assert.Equal({"Sold", "1"}, disps("Oil"))
        Assert.Equal({"Sold", "Used", "Flared"}, disps("Gas"))
        ' The added Water production gets a single disposition whose DispType is an empty string.
        Assert.Equal({""}, disps("Water"))
        Dim press2 = ds.tblXMLInjPress2.Rows.Cast(Of DataSet1.tblXMLInjPress2Row).Select(Function(r) r.InjPressLoc).ToArray()
        ' The sample's Tubing row comes first, followed by the two locations CheckDS adds, in this
        ' order.
        Assert.Equal({"Tubing", "Tubing-Casing", "LongString-Surf"}, press2)
    End Sub

    <Fact>
    Public Sub CheckDSCountsAnyOilAdjustmentTypeAndGivesAFacility2ItsInjection()
        Dim ds As DataSet1 = SampleFiling()
        Dim oil = ds.tblXMLProduction(0)
        Dim adj = ds.tblXMLDisposition.NewtblXMLDispositionRow
        adj.ForeignKey = oil.PrimaryKey
        ' With a "3" adjustment already present on the oil production, CheckDS must not add the
        ' "1" row that the previous test expects.
        adj.DispType = "3"
        ds.tblXMLDisposition.AddtblXMLDispositionRow(adj)
        ' Deleting the only Injection2 row leaves Facility2 without an injection, so CheckDS must
        ' add one.
        ds.tblXMLInjection2.Rows(0).Delete()
        Call New eReportFactory().CheckDS(ds)

        Assert.Equal({"Sold", "3"}, oil.GettblXMLDispositionRows().Select(Function(r) r.DispType).ToArray())
        Dim inj2 = CType(ds.tblXMLFacility2.Rows(0), DataSet1.tblXMLFacility2Row).GettblXMLInjection2Rows().Single()
        ' The added injection holds Brine, unlike the Water rows under the production facility,
        ' and it comes with three pressure rows.
        Assert.Equal("Brine", inj2.InjFluid)
        Assert.Equal(3, inj2.GetChildRows("tblXMLInjection2tblXMLInjPress2").Length)
    End Sub

    <Fact>
    Public Sub CheckNullTurnsDBNullIntoEmptyOrTheDefault()
        Dim f As New eReportFactory
        ' The one-argument form returns text: DBNull becomes "" and any other value becomes its
        ' string form.
        Assert.Equal("", f.CheckNull(DBNull.Value))
        Assert.Equal("12", f.CheckNull(12))
        ' The two-argument Shared form returns the default for DBNull and passes other values
        ' through unchanged. Nothing also stays Nothing and is not replaced by the default.
        Assert.Equal(0, eReportFactory.CheckNull(DBNull.Value, 0))
        Assert.Equal("x", eReportFactory.CheckNull("x", 0))
        Assert.Null(eReportFactory.CheckNull(Nothing, 0))
    End Sub

    <Fact>
    Public Sub SettingsSaveAndDeleteEditTheConfigFile()
        ' KeepingConfig restores the config file afterwards, whatever these edits do.
        KeepingConfig(Sub(cfg)
                          Settings.SaveSetting("Dup", "one")
                          ' Saving the same key a second time must update the existing add element
                          ' rather than append another one.
                          Settings.SaveSetting("Dup", "two")
                          Dim doc As New XmlDocument
                          doc.Load(cfg)
                          Assert.Equal("two", doc.SelectSingleNode("/configuration/appSettings/add[@key='Dup']/@value").Value)
                          Assert.Equal(1, doc.SelectNodes("/configuration/appSettings/add[@key='Dup']").Count)

                          Settings.SaveSetting("Kept", "2")
                          Settings.DeleteSetting("Dup")
                          ' Deleting an absent key is expected to change nothing and raise no
                          ' error.
                          Settings.DeleteSetting("Missing")
                          ' doc is reloaded because the earlier load is a snapshot taken before
                          ' these edits.
                          doc.Load(cfg)
                          Assert.Empty(doc.SelectNodes("/configuration/appSettings/add[@key='Dup']").Cast(Of XmlNode))
                          Assert.Equal("2", doc.SelectSingleNode("/configuration/appSettings/add[@key='Kept']/@value").Value)
                      End Sub)
    End Sub

    <Fact>
    Public Sub SingletonKeepsOneInstanceAndTheSessionValues()
        ' ConnString is set before any instance exists and is still read back after the form is
        ' disposed.
        eReportSingleton.ConnString = "Data Source=x.db"
        Using f As New Form
            ' The main form may be set before the first call creates the instance.
            eReportSingleton.frmMain = f
            Dim first = eReportSingleton.GetInstance()
            ' Two calls return the same object.
            Assert.Same(first, eReportSingleton.GetInstance())
            Assert.Same(f, eReportSingleton.frmMain)
        End Using
        Assert.Equal("Data Source=x.db", eReportSingleton.ConnString)
    End Sub

    <Fact>
    Public Sub CodeAndMonthShowTheirNameAndGiveTheirValue()
        Using combo As New ComboBox
            combo.Items.Add(New Code("SWD", "Salt Water Disposal"))
            combo.Items.Add(New Month("February", 2))
            combo.SelectedIndex = 0
            ' No DisplayMember is set, so GetItemText uses the item's text form; the combo shows
            ' the Definition, not the Value.
            Assert.Equal("Salt Water Disposal", combo.GetItemText(combo.SelectedItem))
            Assert.Equal("SWD", CType(combo.SelectedItem, Code).Value)
            Assert.Equal("Salt Water Disposal", CType(combo.SelectedItem, Code).Definition)
            Assert.Equal("February", combo.GetItemText(combo.Items(1)))
            ' Month's Value is a Short, hence 2S.
            Assert.Equal(2S, CType(combo.Items(1), Month).Value)
        End Using
    End Sub

End Class
