' Translates report data between two typed datasets in both directions. XML2NE fills a dsNE from a
' DataSet1 whose tables hold XML-style facility, inventory, production, disposition, injection and
' pressure rows, and NE2XML builds a new DataSet1 from a dsNE. Both directions split facilities by
' FacType, pairing 'SWD' with Disposal and DisposalActivity, 'Prod' with Production, and 'EOR'
' with Injection and InjectionWells. XML2NE walks source rows through DataViews and DataRelation
' child lookups, while NE2XML links the rows it creates by copying each parent's PrimaryKey into
' its children's ForeignKey. The only shared state is the TranslateStatus event, and both methods
' rethrow any failure as a plain Exception whose message starts with the method name.
Imports System.Xml
Imports System.Data
Imports eReportClient

Public Class NETranslate

    ''' <summary>
    ''' Signature for status listeners; the single argument is a readable progress message.
    ''' </summary>
    Public Delegate Sub TranslateStatusEventHandler(ByVal Status As String)
    ''' <summary>
    ''' Because the event is Shared, it belongs to no instance: every handler attached anywhere
    ''' receives the messages from every XML2NE call, and with no handler attached RaiseEvent does
    ''' nothing.
    ''' </summary>
    Public Shared Event TranslateStatus As TranslateStatusEventHandler

#Region "XML to NE"
    ''' <summary>
    ''' Fills dsNE1 from dsXML in three passes (disposal, production and injection), each driven by
    ''' a new RowFilter on the same facility view. dsXML must have at least one facility row and one
    ''' company row, or an exception is thrown. Production rows that fail to add are counted instead
    ''' of aborting the run, and an exception reporting that count is thrown only after all three
    ''' passes finish. Any other error stops translation at that point and leaves dsNE1 partly
    ''' filled.
    ''' </summary>
    Public Shared Sub XML2NE(ByRef dsXML As DataSet1, ByRef dsNE1 As dsNE)
        Try
            ' Clearing first means the target holds only this translation's rows; its previous
            ' contents are gone even if a later step throws.
            dsNE1.Clear()

            ' Without this check, tblXMLFacility(0) below would fail with a less clear message.
            If dsXML.tblXMLFacility.Rows.Count < 1 Then
                Throw New Exception("No facilities in dataset")
            End If

            ' Only one Company row is produced. Its ID comes from the first company row and its
            ' report period from the first facility row, so report periods on later facilities are
            ' never read.
            Dim CompanyRow As dsNE.CompanyRow = dsNE1.Company.NewCompanyRow
            CompanyRow.CompanyID = dsXML.tblXMLCompany.Rows(0).Item("CompID")
            CompanyRow.ReportPeriod = dsXML.tblXMLFacility(0).Item("FacReportPeriod")
            dsNE1.Company.AddCompanyRow(CompanyRow)

            'create views
            Dim vXMLFacilities As New DataView
            Dim vProduction As New DataView
            Dim vInventory As New DataView
            Dim vDisposition As New DataView
            Dim vInjection As New DataView
            Dim vInjPress As New DataView
            Dim vFacility2 As New DataView
            Dim vInjection2 As New DataView
            Dim vInjPress2 As New DataView

            ' Each view wraps its table so that RowFilter and Sort can narrow and order the rows
            ' being walked without changing the underlying table or its row order.
            vXMLFacilities.Table = dsXML.tblXMLFacility
            vProduction.Table = dsXML.tblXMLProduction
            vInventory.Table = dsXML.tblXMLInventory
            vDisposition.Table = dsXML.tblXMLDisposition
            vInjection.Table = dsXML.tblXMLInjection
            vInjPress.Table = dsXML.tblXMLInjPress
            ' Sorting by date makes readings that share a date arrive one after another once the
            ' view is filtered to one injection row; the date-change grouping in the disposal loop
            ' depends on this.
            vInjPress.Sort = "InjPressDate"
            vFacility2.Table = dsXML.tblXMLFacility2
            vInjection2.Table = dsXML.tblXMLInjection2
            vInjPress2.Table = dsXML.tblXMLInjPress2

            Dim RowCount As Integer
            '##########################
            'DISPOSAL TRANSLATION
            '########################

            RaiseEvent TranslateStatus("Loading Disposal data")
            ' The filter is replaced before each pass, so this one view yields SWD facilities
            ' here, Prod facilities in the production pass and EOR facilities in the injection
            ' pass.
            vXMLFacilities.RowFilter = "FacType='SWD'"
            RowCount = 0
            ' Enumerating a DataView yields DataRowView wrappers, so the underlying typed row is
            ' reached through .Row to use its typed accessors and relations.
            For Each FacilityView As DataRowView In vXMLFacilities
                Dim XMLFacilityRow As DataSet1.tblXMLFacilityRow = DirectCast(FacilityView.Row, DataSet1.tblXMLFacilityRow)
                ' RowCount only feeds the progress message, which is raised once per disposal
                ' facility.
                RowCount += 1
                RaiseEvent TranslateStatus("Loading Disposal data, row: " & RowCount.ToString)
                Dim DisposalRow As dsNE.DisposalRow = dsNE1.Disposal.NewDisposalRow
                With DisposalRow
                    .WellID = XMLFacilityRow.FacID
                    ' The IsXNull checks guard typed property getters that cannot return DBNull.
                    ' The same pattern (test for null, then call SetXNull or copy the value) is
                    ' used for the optional columns throughout this file.
                    If XMLFacilityRow.IsFacNameNull Then
                        .SetWellNameNull()
                    Else
                        .WellName = XMLFacilityRow.FacName
                    End If
                    ' A missing amendment flag is read as not amended instead of being left null.
                    If XMLFacilityRow.IsFacAmendNull Then
                        .Amended = False
                    Else
                        .Amended = XMLFacilityRow.FacAmend
                    End If

                    'FOR THE LOOP NOT NEEDED JUST GET THE FIRST ROW. FILTER AND SORT
                    Dim DisposalActivityRow As dsNE.DisposalActivityRow = Nothing
                    'DON'T ADD A NEW ROW UNLESS WE HAVE A NEW DATE
                    Dim CurrentDate As Date = Nothing

                    ' Child injection rows are found through the named relation.
                    Dim aryXMLInjection As DataRow() = XMLFacilityRow.GetChildRows("tblXMLFacilitytblXMLInjection")
                    ' A facility without injection data still produces a Disposal row, with no
                    ' quantity and no activity rows.
                    If aryXMLInjection.Length < 1 Then
                        dsNE1.Disposal.AddDisposalRow(DisposalRow)
                    Else
                        ' Only the first injection row returned by the relation is used; any
                        ' further injection rows for the facility are ignored.
                        Dim XMLInjectionRow As DataSet1.tblXMLInjectionRow = DirectCast(aryXMLInjection.GetValue(0), DataSet1.tblXMLInjectionRow)
                        If XMLInjectionRow.IsInjQuantityNull Then
                            .SetInjQuantityNull()
                        Else
                            ' CInt rounds a fractional quantity to the nearest whole number, with
                            ' halves going to the even neighbour: 12.5 becomes 12 and 13.5 becomes
                            ' 14. It throws on values outside the Integer range.
                            .InjQuantity = CInt(XMLInjectionRow.InjQuantity)
                        End If
                        ' The Disposal row is added before its activity rows, so a parent with
                        ' this WellID exists by the time the children are added.
                        dsNE1.Disposal.AddDisposalRow(DisposalRow)

                        ' Limits the sorted pressure view to readings whose ForeignKey matches
                        ' this injection row's PrimaryKey, which means only pressures under the
                        ' first injection row are read.
                        vInjPress.RowFilter = "ForeignKey=" & XMLInjectionRow.PrimaryKey.ToString
                        ' Holds the activity row being built for the current date. It is added to
                        ' the table only when the date changes or the readings run out.
                        DisposalActivityRow = Nothing
                        For Each InjPress As DataRowView In vInjPress
                            Dim XMLInjPressRow As DataSet1.tblXMLInjPressRow = DirectCast(InjPress.Row, DataSet1.tblXMLInjPressRow)
                            ' Readings without a date are skipped completely, including their
                            ' pressure values.
                            If Not XMLInjPressRow.IsInjPressDateNull Then
                                ' A new activity row starts whenever a reading's date differs from
                                ' the previous reading's date. For example, sorted readings of 1
                                ' Jan Tubing, 1 Jan Tubing-Casing and 2 Jan Tubing give two rows:
                                ' 1 Jan with InjPress and AnnPress set, and 2 Jan with only
                                ' InjPress. CurrentDate is declared inside the facility loop, so
                                ' grouping starts fresh for each facility.
                                If XMLInjPressRow.InjPressDate <> CurrentDate Then
                                    If Not DisposalActivityRow Is Nothing Then
                                        ' The previous date's row is complete at this point, so it
                                        ' is added before being replaced.
                                        dsNE1.DisposalActivity.AddDisposalActivityRow(DisposalActivityRow)
                                    End If
                                    DisposalActivityRow = dsNE1.DisposalActivity.NewDisposalActivityRow
                                    DisposalActivityRow.WellID = DisposalRow.WellID
                                    DisposalActivityRow.InjDate = XMLInjPressRow.InjPressDate
                                    CurrentDate = XMLInjPressRow.InjPressDate
                                End If
                                ' The location text decides which pressure column receives the
                                ' reading's maximum. Readings with any other location are dropped,
                                ' and a second reading for the same location and date overwrites
                                ' the first.
                                Select Case XMLInjPressRow.InjPressLoc
                                    Case "Tubing"
                                        If XMLInjPressRow.IsInjPressMaxNull Then
                                            DisposalActivityRow.SetInjPressNull()
                                        Else
                                            DisposalActivityRow.InjPress = CInt(XMLInjPressRow.InjPressMax)
                                        End If
                                    Case "Tubing-Casing"
                                        If XMLInjPressRow.IsInjPressMaxNull Then
                                            DisposalActivityRow.SetAnnPressNull()
                                        Else
                                            DisposalActivityRow.AnnPress = CInt(XMLInjPressRow.InjPressMax)
                                        End If
                                    Case "LongString-Surf"
                                        If XMLInjPressRow.IsInjPressMaxNull Then
                                            DisposalActivityRow.SetSurfPressNull()
                                        Else
                                            DisposalActivityRow.SurfPress = CInt(XMLInjPressRow.InjPressMax)
                                        End If
                                End Select
                            End If
                        Next
                        ' Adds the row for the last date, which the date-change test inside the
                        ' loop never reaches.
                        If Not DisposalActivityRow Is Nothing Then
                            dsNE1.DisposalActivity.AddDisposalActivityRow(DisposalActivityRow)
                        End If
                    End If
                End With
            Next

            '##########################
            'PRODUCTION TRANSLATION
            '########################

            RaiseEvent TranslateStatus("Loading Production data")

            'NUMBER OF PRODUCTION ROWS THAT COULD NOT BE ADDED TO THE DATASET
            Dim iNERows As Integer = 0
            'TOTAL ROWS PROCESSED UP TO THIS POINT
            Dim iTotalRows As Integer = 0

            ' Selects the production facilities; each one leads to one attempt to add a Production
            ' row whose Lease is the facility's FacID.
            vXMLFacilities.RowFilter = "FacType='Prod'"
            vProduction.Sort = "ForeignKey"
            For Each FacilityView As DataRowView In vXMLFacilities
                Dim XMLFacilityRow As DataSet1.tblXMLFacilityRow = DirectCast(FacilityView.Row, DataSet1.tblXMLFacilityRow)
                ' iTotalRows counts every production facility visited, including those whose row
                ' later fails to add.
                iTotalRows += 1
                RaiseEvent TranslateStatus("Loading Production data, row: " & iTotalRows.ToString)
                ' The new row stays detached until the guarded add at the end, so a facility whose
                ' add fails leaves nothing behind in Production.
                Dim ProductionRow As dsNE.ProductionRow = dsNE1.Production.NewProductionRow

                With ProductionRow
                    .Lease = XMLFacilityRow.FacID
                    If XMLFacilityRow.IsFacAmendNull Then
                        .Amended = False
                    Else
                        .Amended = XMLFacilityRow.FacAmend
                    End If
                    If XMLFacilityRow.IsFacNameNull Then
                        .SetFacilityNameNull()
                    Else
                        .FacilityName = XMLFacilityRow.FacName
                    End If

                    ' Each inventory child fills one well-count column, chosen by InventoryType.
                    ' Unrecognised types are ignored, and a repeated type overwrites the earlier
                    ' count.
                    For Each XMLInventoryRow As DataSet1.tblXMLInventoryRow In XMLFacilityRow.GetChildRows("tblXMLFacilitytblXMLInventory")
                        Select Case XMLInventoryRow.InventoryType
                            Case "Oil_SI"
                                If XMLInventoryRow.IsInventoryCountNull Then
                                    .SetOilWellsSINull()
                                Else
                                    .OilWellsSI = XMLInventoryRow.InventoryCount
                                End If
                            Case "Oil_PR"
                                If XMLInventoryRow.IsInventoryCountNull Then
                                    .SetOilWellsPRNull()
                                Else
                                    .OilWellsPR = XMLInventoryRow.InventoryCount
                                End If
                            Case "Gas_SI"
                                If XMLInventoryRow.IsInventoryCountNull Then
                                    .SetGasWellsSINull()
                                Else
                                    .GasWellsSI = XMLInventoryRow.InventoryCount
                                End If
                            Case "Gas_PR"
                                If XMLInventoryRow.IsInventoryCountNull Then
                                    .SetGasWellsPRNull()
                                Else
                                    .GasWellsPR = XMLInventoryRow.InventoryCount
                                End If
                        End Select
                    Next

                    ' Oil, water and gas figures arrive as separate production children of one
                    ' facility and are merged into the single Production row; a repeated ProdType
                    ' overwrites the earlier values.
                    For Each XMLProductionRow As DataSet1.tblXMLProductionRow In XMLFacilityRow.GetChildRows("tblXMLFacilitytblXMLProduction")
                        Select Case XMLProductionRow.ProdType
                            Case "Oil"
                                If XMLProductionRow.IsProdDaysProducingNull Then
                                    .SetDaysProdOilNull()
                                Else
                                    .DaysProdOil = XMLProductionRow.ProdDaysProducing
                                End If
                                If XMLProductionRow.IsProdBeginInventoryNull Then
                                    .SetBOM_InvNull()
                                Else
                                    .BOM_Inv = XMLProductionRow.ProdBeginInventory
                                End If
                                If XMLProductionRow.IsProdQuantityNull Then
                                    .SetOilProdNull()
                                Else
                                    .OilProd = XMLProductionRow.ProdQuantity
                                End If
                                If XMLProductionRow.IsProdEndInventoryNull Then
                                    .SetEOM_InvNull()
                                Else
                                    .EOM_Inv = XMLProductionRow.ProdEndInventory
                                End If
                                ' Dispositions belong to the production row, not the facility, so
                                ' they are read through the production-to-disposition relation.
                                For Each XMLDispositionRow As DataSet1.tblXMLDispositionRow In XMLProductionRow.GetChildRows("tblXMLProductiontblXMLDisposition")
                                    Select Case XMLDispositionRow.DispType
                                        Case "Sold"
                                            If XMLDispositionRow.IsDispBuyerIDNull Then
                                                .SetOilPurchaserNull()
                                            Else
                                                .OilPurchaser = XMLDispositionRow.DispBuyerID
                                            End If
                                            If XMLDispositionRow.IsDispQuantityNull Then
                                                .SetOilSoldNull()
                                            Else
                                                .OilSold = CInt(XMLDispositionRow.DispQuantity)
                                            End If
                                        ' Any oil disposition other than a sale is treated as the
                                        ' adjustment: its type text becomes OilAdjCode and its
                                        ' quantity becomes OilAdj, and with several such rows the
                                        ' last one read wins. This matches NE2XML, which writes
                                        ' the adjustment as a second oil disposition next to the
                                        ' Sold one.
                                        Case Else
                                            .OilAdjCode = XMLDispositionRow.DispType
                                            If XMLDispositionRow.IsDispQuantityNull Then
                                                .SetOilAdjNull()
                                            Else
                                                .OilAdj = CInt(XMLDispositionRow.DispQuantity)
                                            End If
                                    End Select
                                Next
                            Case "Water"
                                If XMLProductionRow.IsProdQuantityNull Then
                                    .SetWaterProdNull()
                                Else
                                    .WaterProd = XMLProductionRow.ProdQuantity
                                End If
                                ' Water dispositions are not split by type. Each one overwrites
                                ' the disposal code and location, so only the last child's values
                                ' remain.
                                For Each XMLDispositionRow As DataSet1.tblXMLDispositionRow In XMLProductionRow.GetChildRows("tblXMLProductiontblXMLDisposition")
                                    If XMLDispositionRow.IsDispTypeNull Then
                                        .SetWaterDispCodeNull()
                                    Else
                                        .WaterDispCode = XMLDispositionRow.DispType
                                    End If
                                    If XMLDispositionRow.IsDispLocIDNull Then
                                        .SetWaterDispFacNoNull()
                                    Else
                                        .WaterDispFacNo = XMLDispositionRow.DispLocID
                                    End If
                                Next
                            Case "Gas"
                                If XMLProductionRow.IsProdDaysProducingNull Then
                                    .SetDayProdGasNull()
                                Else
                                    .DayProdGas = XMLProductionRow.ProdDaysProducing
                                End If
                                If XMLProductionRow.IsProdQuantityNull Then
                                    .SetGasProdNull()
                                Else
                                    .GasProd = XMLProductionRow.ProdQuantity
                                End If
                                ' Gas dispositions are split into sold, used and flared; any other
                                ' type is ignored.
                                For Each XMLDispositionRow As DataSet1.tblXMLDispositionRow In XMLProductionRow.GetChildRows("tblXMLProductiontblXMLDisposition")
                                    Select Case XMLDispositionRow.DispType
                                        Case "Sold"
                                            If XMLDispositionRow.IsDispBuyerIDNull Then
                                                .SetGasPurchaserNull()
                                            Else
                                                .GasPurchaser = XMLDispositionRow.DispBuyerID
                                            End If
                                            If XMLDispositionRow.IsDispQuantityNull Then
                                                .SetGasSoldNull()
                                            Else
                                                .GasSold = CInt(XMLDispositionRow.DispQuantity)
                                            End If
                                        Case "Used"
                                            If XMLDispositionRow.IsDispQuantityNull Then
                                                .SetGasUsedNull()
                                            Else
                                                .GasUsed = CInt(XMLDispositionRow.DispQuantity)
                                            End If
                                        Case "Flared"
                                            If XMLDispositionRow.IsDispQuantityNull Then
                                                .SetGasFlaredNull()
                                            Else
                                                .GasFlared = CInt(XMLDispositionRow.DispQuantity)
                                            End If
                                    End Select
                                Next
                        End Select
                    Next
                End With
                ' When adding a production row throws, the row is counted in iNERows and skipped,
                ' and the remaining facilities are still translated. The count is reported at the end.
                Try
                    dsNE1.Production.AddProductionRow(ProductionRow)
                Catch ex As Exception
                    iNERows += 1
                End Try
            Next

            '####################
            'INJECTION TRANSLATION

            RaiseEvent TranslateStatus("Loading Injection data")


            ' Each EOR facility produces one Injection row plus one InjectionWells row per child
            ' Facility2 row. This pass raises no per-row progress messages.
            vXMLFacilities.RowFilter = "FacType='EOR'"
            For Each FacilityView As DataRowView In vXMLFacilities
                Dim XMLFacilityRow As DataSet1.tblXMLFacilityRow = DirectCast(FacilityView.Row, DataSet1.tblXMLFacilityRow)
                Dim InjectionRow As dsNE.InjectionRow = dsNE1.Injection.NewInjectionRow
                With InjectionRow
                    If XMLFacilityRow.IsFacNameNull Then
                        .SetProjectNameNull()
                    Else
                        .ProjectName = XMLFacilityRow.FacName
                    End If
                    ' FacID is converted to an Integer here, so a non-numeric ID throws and ends
                    ' the whole translation through the outer Catch. NE2XML converts it back with
                    ' CStr.
                    .ProjectID = CType(XMLFacilityRow.FacID, Integer)
                    If XMLFacilityRow.IsFacAmendNull Then
                        .Amended = False
                    Else
                        .Amended = XMLFacilityRow.FacAmend
                    End If

                    For Each XMLInventoryRow As DataSet1.tblXMLInventoryRow In XMLFacilityRow.GetChildRows("tblXMLFacilitytblXMLInventory")
                        ' Only the AI and SI inventory types are read for injection projects;
                        ' other types are skipped.
                        If XMLInventoryRow.InventoryType = "AI" Then
                            If XMLInventoryRow.IsInventoryCountNull Then
                                .SetWellsAINull()
                            Else
                                .WellsAI = XMLInventoryRow.InventoryCount
                            End If
                        ElseIf XMLInventoryRow.InventoryType = "SI" Then
                            If XMLInventoryRow.IsInventoryCountNull Then
                                .SetWellsSINull()
                            Else
                                .WellsSI = XMLInventoryRow.InventoryCount
                            End If
                        End If
                    Next

                    For Each XMLInjectionRow As DataSet1.tblXMLInjectionRow In XMLFacilityRow.GetChildRows("tblXMLFacilitytblXMLInjection")
                        ' Only water injection is kept. Rows for other fluids are skipped, and if
                        ' there are several water rows the last quantity remains.
                        If XMLInjectionRow.InjFluid = "Water" Then
                            If XMLInjectionRow.IsInjQuantityNull Then
                                .SetWaterQtyNull()
                            Else
                                .WaterQty = CInt(XMLInjectionRow.InjQuantity)
                            End If
                        End If
                    Next
                End With
                ' Added before the well loop, so each well's ProjectID refers to a project row
                ' already in the table.
                dsNE1.Injection.AddInjectionRow(InjectionRow)

                '##########################
                'INJECTION WELLS TRANSLATION
                '##########################

                For Each XMLFacility2Row As DataSet1.tblXMLFacility2Row In XMLFacilityRow.GetChildRows("tblXMLFacilitytblXMLFacility2")
                    Dim InjectionWellsRow As dsNE.InjectionWellsRow = dsNE1.InjectionWells.NewInjectionWellsRow
                    With InjectionWellsRow
                        .WellID = XMLFacility2Row.FacID
                        ' Copying the project's ProjectID is what ties the well to its project in
                        ' dsNE.
                        .ProjectID = InjectionRow.ProjectID
                        If XMLFacility2Row.IsFacNameNull Then
                            .SetWellNameNull()
                        Else
                            .WellName = XMLFacility2Row.FacName
                        End If

                        Dim CurrentDate As Date = Nothing

                        ' A well with no Injection2 children is still added, carrying only its ID,
                        ' name and project.
                        If XMLFacility2Row.GetChildRows("tblXMLFacility2tblXMLInjection2").Length < 1 Then
                            dsNE1.InjectionWells.AddInjectionWellsRow(InjectionWellsRow)
                        Else
                            ' All pressure readings under all of the well's Injection2 rows are
                            ' folded into its one InjectionWells row. Only the Tubing reading
                            ' supplies InjPressDate, and a later reading for the same location
                            ' overwrites an earlier one. For example, Tubing readings of 900 then
                            ' 950 leave TubingString at 950 with the second reading's date.
                            For Each XMLInjection2Row As DataSet1.tblXMLInjection2Row In XMLFacility2Row.GetChildRows("tblXMLFacility2tblXMLInjection2")
                                For Each XMLInjPress2Row As DataSet1.tblXMLInjPress2Row In XMLInjection2Row.GetChildRows("tblXMLInjection2tblXMLInjPress2")
                                    Select Case XMLInjPress2Row.InjPressLoc
                                        Case "Tubing"
                                            If XMLInjPress2Row.IsInjPressDateNull Then
                                                .SetInjPressDateNull()
                                            Else
                                                .InjPressDate = XMLInjPress2Row.InjPressDate
                                            End If
                                            If XMLInjPress2Row.IsInjPressMaxNull Then
                                                .SetTubingStringNull()
                                            Else
                                                .TubingString = XMLInjPress2Row.InjPressMax
                                            End If
                                        Case "Tubing-Casing"
                                            If XMLInjPress2Row.IsInjPressMaxNull Then
                                                .SetTubingCasingNull()
                                            Else
                                                .TubingCasing = XMLInjPress2Row.InjPressMax
                                            End If

                                        Case "LongString-Surf"
                                            If XMLInjPress2Row.IsInjPressMaxNull Then
                                                .SetLongStringNull()
                                            Else
                                                .LongString = XMLInjPress2Row.InjPressMax
                                            End If
                                    End Select

                                Next

                            Next
                            ' Added once, after every reading has been merged, so each Facility2
                            ' row yields one InjectionWells row.
                            dsNE1.InjectionWells.AddInjectionWellsRow(InjectionWellsRow)

                        End If
                    End With
                Next
            Next
            ' Raised only after the injection pass, so the other sections are still translated.
            ' The outer Catch turns it into a message such as "NETranslate.XML2NE: Production rows
            ' that could not be added: 2".
            If iNERows > 0 Then Throw New Exception("Production rows that could not be added: " & iNERows.ToString)

        Catch ex As Exception
            ' Only the message is carried over. The original exception type, stack trace and inner
            ' exception are not attached, so callers can tell failures apart only by their text.
            Throw New Exception("NETranslate.XML2NE: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "NE to XML"
    ''' <summary>
    ''' Builds and returns a new DataSet1 from dsNE1 and only reads dsNE1. It requires a Company
    ''' row, whose ID and report period are copied to the XML side. Rows are created parent first,
    ''' and each parent is added to its table before its PrimaryKey is copied into the ForeignKey of
    ''' the rows created under it. Each source row produces a fixed set of output rows, so values
    ''' that are null in dsNE1 still get rows, with their value columns set to null.
    ''' </summary>
    Public Shared Function NE2XML(ByVal dsNE1 As dsNE) As DataSet1
        Try
            Dim dsXML As DataSet1 = New DataSet1
            Dim XMLCompanyRow As DataSet1.tblXMLCompanyRow = dsXML.tblXMLCompany.NewtblXMLCompanyRow
            ' Checked before Company(0) is read; the company row created just above is simply
            ' discarded when this throws.
            If dsNE1.Company.Rows.Count < 1 Then _
                Throw New Exception("Company record is missing from source data (NETranslate.NE2XML)")
            ' Only the company ID is copied here; the report period is written onto each facility
            ' row instead.
            XMLCompanyRow.CompID = dsNE1.Company(0).CompanyID
            dsXML.tblXMLCompany.AddtblXMLCompanyRow(XMLCompanyRow)

            '########################################
            'DISPOSAL TRANSLATION
            '########################################

            Dim XMLFacilityRow As DataSet1.tblXMLFacilityRow
            ' Each Disposal row becomes one SWD facility, one water injection row under it, and
            ' three pressure rows for each DisposalActivity child.
            For Each DisposalRow As dsNE.DisposalRow In dsNE1.Disposal
                ' NewRow returns a plain DataRow, so it is cast to the typed row; the other
                ' sections call the typed NewtblXMLFacilityRow, which yields the same kind of row.
                XMLFacilityRow = DirectCast(dsXML.tblXMLFacility.NewRow, DataSet1.tblXMLFacilityRow)
                With XMLFacilityRow
                    .ForeignKey = XMLCompanyRow.PrimaryKey
                    .FacType = "SWD"
                    .FacID = DisposalRow.WellID
                    .FacAmend = DisposalRow.Amended
                    If DisposalRow.IsWellNameNull Then
                        .SetFacNameNull()
                    Else
                        .FacName = DisposalRow.WellName
                    End If
                    .FacReportPeriod = dsNE1.Company(0).ReportPeriod
                End With
                ' The facility is added before the injection row that copies its PrimaryKey.
                dsXML.tblXMLFacility.AddtblXMLFacilityRow(XMLFacilityRow)

                ' One injection row is written even when InjQuantity is null, because the pressure
                ' rows below need a parent. This is the first injection child of the SWD facility,
                ' which is the one XML2NE reads.
                Dim XMLInjectionRow As DataSet1.tblXMLInjectionRow = dsXML.tblXMLInjection.NewtblXMLInjectionRow
                With XMLInjectionRow
                    .ForeignKey = XMLFacilityRow.PrimaryKey
                    .InjFluid = "Water"
                    If DisposalRow.IsInjQuantityNull Then
                        .SetInjQuantityNull()
                    Else
                        .InjQuantity = DisposalRow.InjQuantity
                    End If
                End With
                dsXML.tblXMLInjection.AddtblXMLInjectionRow(XMLInjectionRow)

                ' Activity rows are found through the dsNE relation from Disposal to
                ' DisposalActivity.
                For Each DisposalActivityRow As dsNE.DisposalActivityRow In DisposalRow.GetChildRows("DisposalDisposalActivity")
                    ' Expands one activity row into three pressure rows, one per location, which
                    ' reverses the grouping in XML2NE. An activity dated 1 Jan with InjPress 900
                    ' becomes Tubing 900, Tubing-Casing null and LongString-Surf null, all dated 1
                    ' Jan, and XML2NE folds these back into one activity row.
                    For I As Integer = 0 To 2
                        Dim XMLInjPressRow As DataSet1.tblXMLInjPressRow = dsXML.tblXMLInjPress.NewtblXMLInjPressRow
                        XMLInjPressRow.ForeignKey = XMLInjectionRow.PrimaryKey
                        Select Case I
                            Case 0
                                XMLInjPressRow.InjPressLoc = "Tubing"
                                If DisposalActivityRow.IsInjPressNull Then
                                    XMLInjPressRow.SetInjPressMaxNull()
                                Else
                                    XMLInjPressRow.InjPressMax = DisposalActivityRow.InjPress
                                End If
                            Case 1
                                XMLInjPressRow.InjPressLoc = "Tubing-Casing"
                                If DisposalActivityRow.IsAnnPressNull Then
                                    XMLInjPressRow.SetInjPressMaxNull()
                                Else
                                    XMLInjPressRow.InjPressMax = DisposalActivityRow.AnnPress
                                End If
                            Case 2
                                XMLInjPressRow.InjPressLoc = "LongString-Surf"
                                If DisposalActivityRow.IsSurfPressNull Then
                                    XMLInjPressRow.SetInjPressMaxNull()
                                Else
                                    XMLInjPressRow.InjPressMax = DisposalActivityRow.SurfPress
                                End If
                        End Select
                        ' All three rows carry the activity date, so on the way back they sort
                        ' together and regroup into one activity row.
                        XMLInjPressRow.InjPressDate = DisposalActivityRow.InjDate
                        dsXML.tblXMLInjPress.AddtblXMLInjPressRow(XMLInjPressRow)
                    Next
                Next
            Next

            '########################################
            'PRODUCTION TRANSLATION
            '########################################

            Dim aryInventoryTypes() As String = New String(3) {"Oil_SI", "Oil_PR", "Gas_SI", "Gas_PR"}
            Dim aryNECols() As String = New String(3) {"OilWellsSI", "OilWellsPR", "GasWellsSI", "GasWellsPR"}

            ' Each Production row becomes one Prod facility with four inventory rows, three
            ' production rows (Oil, Water and Gas) and six dispositions. These are Sold and the
            ' adjustment under Oil, one under Water, and Sold, Used and Flared under Gas.
            For Each ProductionRow As dsNE.ProductionRow In dsNE1.Production
                XMLFacilityRow = dsXML.tblXMLFacility.NewtblXMLFacilityRow
                XMLFacilityRow.ForeignKey = XMLCompanyRow.PrimaryKey
                XMLFacilityRow.FacReportPeriod = dsNE1.Company(0).ReportPeriod
                XMLFacilityRow.FacType = "Prod"
                XMLFacilityRow.FacID = ProductionRow.Lease
                XMLFacilityRow.FacAmend = ProductionRow.Amended
                If ProductionRow.IsFacilityNameNull Then
                    XMLFacilityRow.SetFacNameNull()
                Else
                    XMLFacilityRow.FacName = ProductionRow.FacilityName
                End If
                ' The facility is added before the inventory, production and disposition rows that
                ' copy its key.
                dsXML.tblXMLFacility.AddtblXMLFacilityRow(XMLFacilityRow)

                For I As Integer = 0 To 3
                    Dim XMLInventoryRow As DataSet1.tblXMLInventoryRow = dsXML.tblXMLInventory.NewtblXMLInventoryRow
                    XMLInventoryRow.ForeignKey = XMLFacilityRow.PrimaryKey
                    XMLInventoryRow.InventoryType = aryInventoryTypes(I)
                    ' Columns are read by name through the array, so the null test compares
                    ' against DBNull.Value directly instead of calling a typed IsXNull method.
                    If ProductionRow(aryNECols(I)) Is DBNull.Value Then
                        XMLInventoryRow.SetInventoryCountNull()
                    Else
                        XMLInventoryRow.InventoryCount = CInt(ProductionRow(aryNECols(I)))
                    End If
                    dsXML.tblXMLInventory.AddtblXMLInventoryRow(XMLInventoryRow)
                Next

                'Oil
                Dim XMLProductionRow As DataSet1.tblXMLProductionRow = dsXML.tblXMLProduction.NewtblXMLProductionRow
                With XMLProductionRow
                    ' All three production rows point to this facility's PrimaryKey, and XML2NE
                    ' tells them apart by ProdType alone.
                    .ForeignKey = XMLFacilityRow.PrimaryKey
                    .ProdType = "Oil"
                    If ProductionRow.IsDaysProdOilNull Then
                        .SetProdDaysProducingNull()
                    Else
                        .ProdDaysProducing = ProductionRow.DaysProdOil
                    End If
                    If ProductionRow.IsBOM_InvNull Then
                        .SetProdBeginInventoryNull()
                    Else
                        .ProdBeginInventory = ProductionRow.BOM_Inv
                    End If
                    If ProductionRow.IsOilProdNull Then
                        .SetProdQuantityNull()
                    Else
                        .ProdQuantity = ProductionRow.OilProd
                    End If
                    If ProductionRow.IsEOM_InvNull Then
                        .SetProdEndInventoryNull()
                    Else
                        .ProdEndInventory = ProductionRow.EOM_Inv
                    End If
                End With
                dsXML.tblXMLProduction.AddtblXMLProductionRow(XMLProductionRow)

                'Oil Sold
                Dim XMLDispositionRow As DataSet1.tblXMLDispositionRow = dsXML.tblXMLDisposition.NewtblXMLDispositionRow
                ' Dispositions point to the oil production row's key, matching the
                ' production-to-disposition relation that XML2NE follows.
                XMLDispositionRow.ForeignKey = XMLProductionRow.PrimaryKey
                XMLDispositionRow.DispType = "Sold"
                If ProductionRow.IsOilPurchaserNull Then
                    XMLDispositionRow.SetDispBuyerIDNull()
                Else
                    XMLDispositionRow.DispBuyerID = ProductionRow.OilPurchaser
                End If
                If ProductionRow.IsOilSoldNull Then
                    XMLDispositionRow.SetDispQuantityNull()
                Else
                    XMLDispositionRow.DispQuantity = ProductionRow.OilSold
                End If
                dsXML.tblXMLDisposition.AddtblXMLDispositionRow(XMLDispositionRow)

                'Oil Adjustment
                XMLDispositionRow = dsXML.tblXMLDisposition.NewtblXMLDispositionRow
                ' The adjustment disposition is written whether or not an adjustment exists. Its
                ' type comes from OilAdjCode, which XML2NE's Case Else maps back.
                XMLDispositionRow.ForeignKey = XMLProductionRow.PrimaryKey
                If ProductionRow.IsOilAdjCodeNull Then
                    XMLDispositionRow.DispType = 1
                Else
                    XMLDispositionRow.DispType = ProductionRow.OilAdjCode
                End If
                If ProductionRow.IsOilAdjNull Then
                    XMLDispositionRow.SetDispQuantityNull()
                Else
                    XMLDispositionRow.DispQuantity = ProductionRow.OilAdj
                End If
                dsXML.tblXMLDisposition.AddtblXMLDispositionRow(XMLDispositionRow)

                'Water
                XMLProductionRow = dsXML.tblXMLProduction.NewtblXMLProductionRow
                With XMLProductionRow
                    ' Water production carries only a quantity; days and inventories are left
                    ' unset.
                    .ForeignKey = XMLFacilityRow.PrimaryKey
                    .ProdType = "Water"
                    If ProductionRow.IsWaterProdNull Then
                        .SetProdQuantityNull()
                    Else
                        .ProdQuantity = ProductionRow.WaterProd
                    End If
                End With
                dsXML.tblXMLProduction.AddtblXMLProductionRow(XMLProductionRow)

                'Water Disposition
                XMLDispositionRow = dsXML.tblXMLDisposition.NewtblXMLDispositionRow
                ' One water disposition is written, holding both the disposal code and the
                ' disposal location.
                XMLDispositionRow.ForeignKey = XMLProductionRow.PrimaryKey
                If ProductionRow.IsWaterDispCodeNull Then
                    XMLDispositionRow.SetDispTypeNull()
                Else
                    XMLDispositionRow.DispType = ProductionRow.WaterDispCode
                End If
                If ProductionRow.IsWaterDispFacNoNull Then
                    XMLDispositionRow.SetDispLocIDNull()
                Else
                    XMLDispositionRow.DispLocID = ProductionRow.WaterDispFacNo
                End If
                dsXML.tblXMLDisposition.AddtblXMLDispositionRow(XMLDispositionRow)

                'Gas
                XMLProductionRow = dsXML.tblXMLProduction.NewtblXMLProductionRow
                With XMLProductionRow
                    ' Gas production carries days producing and quantity but no inventory columns.
                    .ForeignKey = XMLFacilityRow.PrimaryKey
                    .ProdType = "Gas"
                    If ProductionRow.IsDayProdGasNull Then
                        .SetProdDaysProducingNull()
                    Else
                        .ProdDaysProducing = ProductionRow.DayProdGas
                    End If
                    If ProductionRow.IsGasProdNull Then
                        .SetProdQuantityNull()
                    Else
                        .ProdQuantity = ProductionRow.GasProd
                    End If
                End With
                dsXML.tblXMLProduction.AddtblXMLProductionRow(XMLProductionRow)

                'Gas Sold
                XMLDispositionRow = dsXML.tblXMLDisposition.NewtblXMLDispositionRow
                ' XML2NE splits gas dispositions back by the DispType texts Sold, Used and Flared,
                ' so these strings must match on both sides.
                XMLDispositionRow.ForeignKey = XMLProductionRow.PrimaryKey
                XMLDispositionRow.DispType = "Sold"
                If ProductionRow.IsGasSoldNull Then
                    XMLDispositionRow.SetDispQuantityNull()
                Else
                    XMLDispositionRow.DispQuantity = ProductionRow.GasSold
                End If
                If ProductionRow.IsGasPurchaserNull Then
                    XMLDispositionRow.SetDispBuyerIDNull()
                Else
                    XMLDispositionRow.DispBuyerID = ProductionRow.GasPurchaser
                End If
                dsXML.tblXMLDisposition.AddtblXMLDispositionRow(XMLDispositionRow)

                'Gas Used
                XMLDispositionRow = dsXML.tblXMLDisposition.NewtblXMLDispositionRow
                XMLDispositionRow.ForeignKey = XMLProductionRow.PrimaryKey
                XMLDispositionRow.DispType = "Used"
                If ProductionRow.IsGasUsedNull Then
                    XMLDispositionRow.SetDispQuantityNull()
                Else
                    XMLDispositionRow.DispQuantity = ProductionRow.GasUsed
                End If
                dsXML.tblXMLDisposition.AddtblXMLDispositionRow(XMLDispositionRow)

                'Gas Flared
                XMLDispositionRow = dsXML.tblXMLDisposition.NewtblXMLDispositionRow
                XMLDispositionRow.ForeignKey = XMLProductionRow.PrimaryKey
                XMLDispositionRow.DispType = "Flared"
                If ProductionRow.IsGasFlaredNull Then
                    XMLDispositionRow.SetDispQuantityNull()
                Else
                    XMLDispositionRow.DispQuantity = ProductionRow.GasFlared
                End If
                dsXML.tblXMLDisposition.AddtblXMLDispositionRow(XMLDispositionRow)
            Next

            '########################################
            'INJECTION TRANSLATION
            '########################################

            'declare cols table
            Dim aryInjPress2Type() As String = New String(2) {"Tubing", "Tubing-Casing", "LongString-Surf"}
            Dim aryTubingCols() As String = New String(2) {"TubingString", "TubingCasing", "LongString"}

            ' Each Injection row becomes one EOR facility with AI and SI inventory rows and one
            ' water injection row. Each of its InjectionWells children adds one Facility2, one
            ' Injection2 and three InjPress2 rows.
            For Each InjectionRow As dsNE.InjectionRow In dsNE1.Injection
                XMLFacilityRow = dsXML.tblXMLFacility.NewtblXMLFacilityRow
                XMLFacilityRow.ForeignKey = XMLCompanyRow.PrimaryKey
                XMLFacilityRow.FacReportPeriod = dsNE1.Company(0).ReportPeriod
                XMLFacilityRow.FacType = "EOR"
                ' ProjectID is an Integer in dsNE and becomes text in FacID; XML2NE converts it
                ' back with CType.
                XMLFacilityRow.FacID = CStr(InjectionRow.ProjectID)
                XMLFacilityRow.FacAmend = InjectionRow.Amended
                If InjectionRow.IsProjectNameNull Then
                    XMLFacilityRow.SetFacNameNull()
                Else
                    XMLFacilityRow.FacName = InjectionRow.ProjectName
                End If
                ' The facility is added before its inventory, injection and Facility2 children,
                ' which copy its key.
                dsXML.tblXMLFacility.AddtblXMLFacilityRow(XMLFacilityRow)

                'Well Inventory, EOR
                Dim XMLInventoryRow As DataSet1.tblXMLInventoryRow = dsXML.tblXMLInventory.NewtblXMLInventoryRow
                XMLInventoryRow.ForeignKey = XMLFacilityRow.PrimaryKey
                XMLInventoryRow.InventoryType = "AI"
                If InjectionRow.IsWellsAINull Then
                    XMLInventoryRow.SetInventoryCountNull()
                Else
                    XMLInventoryRow.InventoryCount = InjectionRow.WellsAI
                End If
                dsXML.tblXMLInventory.AddtblXMLInventoryRow(XMLInventoryRow)

                XMLInventoryRow = dsXML.tblXMLInventory.NewtblXMLInventoryRow
                XMLInventoryRow.ForeignKey = XMLFacilityRow.PrimaryKey
                XMLInventoryRow.InventoryType = "SI"
                If InjectionRow.IsWellsSINull Then
                    XMLInventoryRow.SetInventoryCountNull()
                Else
                    XMLInventoryRow.InventoryCount = InjectionRow.WellsSI
                End If
                dsXML.tblXMLInventory.AddtblXMLInventoryRow(XMLInventoryRow)

                'Water Injection
                Dim XMLInjectionRow As DataSet1.tblXMLInjectionRow = dsXML.tblXMLInjection.NewtblXMLInjectionRow
                ' Written even when WaterQty is null, with InjFluid set to Water so that XML2NE's
                ' fluid test picks it up.
                XMLInjectionRow.ForeignKey = XMLFacilityRow.PrimaryKey
                If InjectionRow.IsWaterQtyNull Then
                    XMLInjectionRow.SetInjQuantityNull()
                Else
                    XMLInjectionRow.InjQuantity = InjectionRow.WaterQty
                End If
                XMLInjectionRow.InjFluid = "Water"
                dsXML.tblXMLInjection.AddtblXMLInjectionRow(XMLInjectionRow)

                'Injection Wells
                For Each InjectionWellsRow As dsNE.InjectionWellsRow In InjectionRow.GetChildRows("InjectionInjectionWells")
                    Dim XMLFacility2Row As DataSet1.tblXMLFacility2Row = dsXML.tblXMLFacility2.NewtblXMLFacility2Row
                    XMLFacility2Row.ForeignKey = XMLFacilityRow.PrimaryKey
                    XMLFacility2Row.FacID = InjectionWellsRow.WellID
                    XMLFacility2Row.FacReportPeriod = dsNE1.Company(0).ReportPeriod
                    If InjectionWellsRow.IsWellNameNull Then
                        XMLFacility2Row.SetFacNameNull()
                    Else
                        XMLFacility2Row.FacName = InjectionWellsRow.WellName
                    End If
                    ' The well's facility row is added before the Injection2 row that copies its
                    ' key.
                    dsXML.tblXMLFacility2.AddtblXMLFacility2Row(XMLFacility2Row)

                    ' The one Injection2 row per well exists only as the parent of the pressure
                    ' rows and carries nothing but its ForeignKey.
                    Dim XMLInjection2Row As DataSet1.tblXMLInjection2Row = dsXML.tblXMLInjection2.NewtblXMLInjection2Row
                    XMLInjection2Row.ForeignKey = XMLFacility2Row.PrimaryKey
                    dsXML.tblXMLInjection2.AddtblXMLInjection2Row(XMLInjection2Row)
                    For I As Integer = 0 To 2
                        Dim XMLInjPress2Row As DataSet1.tblXMLInjPress2Row = dsXML.tblXMLInjPress2.NewtblXMLInjPress2Row
                        XMLInjPress2Row.ForeignKey = XMLInjection2Row.PrimaryKey
                        XMLInjPress2Row.InjPressLoc = aryInjPress2Type(I)
                        ' The well's single InjPressDate is written on all three rows, but XML2NE
                        ' reads the date back only from the Tubing row.
                        If InjectionWellsRow.IsInjPressDateNull Then
                            XMLInjPress2Row.SetInjPressDateNull()
                        Else
                            XMLInjPress2Row.InjPressDate = InjectionWellsRow.InjPressDate
                        End If
                        If InjectionWellsRow(aryTubingCols(I)) Is DBNull.Value Then
                            XMLInjPress2Row.SetInjPressMaxNull()
                        Else
                            ' CInt converts the stored pressure; a value outside the Integer range
                            ' throws and ends the translation.
                            XMLInjPress2Row.InjPressMax = CInt(InjectionWellsRow(aryTubingCols(I)))
                        End If
                        dsXML.tblXMLInjPress2.AddtblXMLInjPress2Row(XMLInjPress2Row)
                    Next
                Next
            Next

            ' The caller receives a dataset that no other reference holds.
            Return dsXML
        Catch ex As Exception
            ' As in XML2NE, only the prefixed message survives; the original type and stack trace
            ' are not attached.
            Throw New Exception("NETranslate.NE2XML: " & ex.Message)
        End Try
    End Function
#End Region

#Region "Utilities"
    ''' <summary>
    ''' Stores Value into the caller's variable through the ByRef Col, writing DBNull.Value when
    ''' Value is DBNull and the value itself otherwise. Value is passed ByRef but is not changed.
    ''' </summary>
    Private Shared Sub AssignValue(ByRef Col As Object, ByRef Value As Object)
        If Value Is DBNull.Value Then
            Col = DBNull.Value
        Else
            Col = Value
        End If
    End Sub
#End Region

End Class
